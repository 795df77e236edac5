' Event handlers for the CPlayer form. They save two text lists to files, open or close the
' pop-out text and picture windows, drag several floating panels, and keep playlist-visibility and
' saved-link settings. They also start and stop the picture gallery and drive playback of
' cmplayer1 from the ChordsDJList1 selection. Every drag handler reads and writes the shared
' mPrevPos grab point. The transport handlers copy their play, pause and resume button state onto
' the Player1 and Menu forms. Option Compare Text makes the string comparisons here (=, <, <=)
' case-insensitive and culture-aware. Many handlers wrap their work in a Try with an empty Catch,
' so a failing step silently skips the steps after it.
Option Compare Text

Imports System.IO
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Threading
Imports System.Double

Imports System.Security
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO
Imports AxShockwaveFlashObjects


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FileOk fires before the dialog closes. StreamWriter here overwrites an existing file and
    ''' writes each item's text on its own line. An empty list gives an empty file. On failure the
    ''' writer is released, a message is shown and the dialog stays open.
    ''' </summary>
    Private Sub SaveFileDialog50_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog50.FileOk

        ' Starting at Nothing lets the Catch tell whether the writer was ever opened; if the
        ' chosen path can't be opened, sw stays Nothing and there is nothing to dispose.
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            sw = New System.IO.StreamWriter(SaveFileDialog50.FileName)
            Dim i As Integer
            For i = 0 To TextListBox7.Items.Count - 1
                sw.WriteLine(TextListBox7.Items(i))
            Next
            ' Close flushes the buffered lines to disk before the confirmation, so an error during
            ' that final flush goes to the Catch instead of reporting success.
            sw.Close()
            sw.Dispose()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
            If sw IsNot Nothing Then sw.Dispose()
            e.Cancel = True
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", vbExclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Same save routine as SaveFileDialog50's, but for TextListBox8: the chosen file is
    ''' overwritten with one line per item, and Close flushes before the confirmation. On any error
    ''' the writer is disposed if it was opened, and e.Cancel = True keeps the dialog open for
    ''' another try.
    ''' </summary>
    Private Sub SaveFileDialog51_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog51.FileOk

        Dim sw As System.IO.StreamWriter = Nothing
        Try
            sw = New System.IO.StreamWriter(SaveFileDialog51.FileName)
            Dim i As Integer
            For i = 0 To TextListBox8.Items.Count - 1
                sw.WriteLine(TextListBox8.Items(i))
            Next
            sw.Close()
            sw.Dispose()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
            If sw IsNot Nothing Then sw.Dispose()
            e.Cancel = True
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", vbExclamation, "Pelnelia")
        End Try


    End Sub

    ''' <summary>
    ''' When checked, each of the eight CreateText windows that is hidden is shown, from 8 down to
    ''' 1, and visible ones are left alone; when unchecked, all eight are closed. An exception in
    ''' any one call skips every later call in that chain.
    ''' </summary>
    Private Sub ExtendTextsToPopOuts_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtendTextsToPopOuts.CheckStateChanged

        Try

            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then


                If CreateText8.Visible = False Then CreateText8.Show()

                If CreateText7.Visible = False Then CreateText7.Show()

                If CreateText6.Visible = False Then CreateText6.Show()

                If CreateText5.Visible = False Then CreateText5.Show()

                If CreateText4.Visible = False Then CreateText4.Show()

                If CreateText3.Visible = False Then CreateText3.Show()

                If CreateText2.Visible = False Then CreateText2.Show()

                If CreateText1.Visible = False Then CreateText1.Show()


                ' Blocks the UI thread for 50 ms after the windows are shown, so no other event on
                ' this form is handled during that pause.
                System.Threading.Thread.Sleep(50)

            Else : CreateText1.Close() : CreateText2.Close() : CreateText3.Close() : CreateText4.Close() : CreateText5.Close() : CreateText6.Close() : CreateText7.Close() : CreateText8.Close()

            End If

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Only the checked state acts here; unchecking leaves CreatePic1, its moving texts and
    ''' PictureFrameSizer as they are.
    ''' </summary>
    Private Sub ExtendTextInsideTxts_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtendTextInsideTxts.CheckedChanged

        Try

            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then



                ' The whole block runs only when CreatePic1 is hidden, so if it is already open
                ' its eight moving texts and PictureFrameSizer are not touched.
                If CreatePic1.Visible = False Then
                    CreatePic1.Show()
                    CreatePic1.MovingText1.Visible = True
                    CreatePic1.MovingText2.Visible = True
                    CreatePic1.MovingText3.Visible = True
                    CreatePic1.MovingText4.Visible = True
                    CreatePic1.MovingText5.Visible = True
                    CreatePic1.MovingText6.Visible = True
                    CreatePic1.MovingText7.Visible = True
                    CreatePic1.MovingText8.Visible = True
                    If PictureFrameSizer.Visible = False Then PictureFrameSizer.Show()
                End If



            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drag handle for PlayYourNamePanel. e.X and e.Y are relative to the control raising the
    ''' event, and delta is the offset from the stored grab point. Example: with mPrevPos (10,10)
    ''' and the pointer at (15,12), delta is (5,2), so the panel shifts right 5 and down 2. mPrevPos
    ''' becomes (15,12)-(5,2) = (10,10) again.
    ''' </summary>
    Private Sub Label220_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label220.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PlayYourNamePanel.Location += delta
                ' Point minus Size gives back the old grab point, so mPrevPos stays fixed for the
                ' whole drag and every delta is measured from the same spot.
                mPrevPos = e.Location - delta
            Else
                ' Any move without the left button re-arms the grab point, so a drag measures from
                ' where the pointer was just before the press.
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Second handle for PlayYourNamePanel, using the same delta and grab-point logic and the same
    ''' shared mPrevPos as every other drag handler here.
    ''' </summary>
    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PlayYourNamePanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Drag handle for PlayYourNAssigSndsPanel, using the same delta and grab-point logic as
    ''' Label220's.
    ''' </summary>
    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PlayYourNAssigSndsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Second handle for PlayYourNAssigSndsPanel; it shares mPrevPos with all the other handles.
    ''' </summary>
    Private Sub Label328_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label328.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PlayYourNAssigSndsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Drag handle for SongFunctionPanel, using the same delta and grab-point logic as the other
    ''' handles.
    ''' </summary>
    Private Sub Label131_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label131.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.SongFunctionPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Second handle for SongFunctionPanel.
    ''' </summary>
    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.SongFunctionPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' One of three handles that move OptionsFillOptionsPanel, along with TabControl1 and
    ''' TabControl5.
    ''' </summary>
    Private Sub CompterDoPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CompterDoPanel.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.OptionsFillOptionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Moves OptionsFillOptionsPanel when dragged on TabControl1's own surface.
    ''' </summary>
    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.OptionsFillOptionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Moves OptionsFillOptionsPanel when dragged on TabControl5's own surface.
    ''' </summary>
    Private Sub TabControl5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl5.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.OptionsFillOptionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' One of three handles that move PictureHoverPanel, along with TabControl9 and TracksLabel.
    ''' </summary>
    Private Sub Button6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PictureHoverPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Moves PictureHoverPanel when dragged on TabControl9.
    ''' </summary>
    Private Sub TabControl9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl9.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PictureHoverPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Moves PictureHoverPanel when dragged on TracksLabel.
    ''' </summary>
    Private Sub TracksLabel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TracksLabel.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.PictureHoverPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Drag handle for DesignSoundPanel; Label51 is its second handle.
    ''' </summary>
    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.DesignSoundPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Second handle for DesignSoundPanel.
    ''' </summary>
    Private Sub Label51_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label51.MouseMove

        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.DesignSoundPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Minimizes this form and the four CreatePic windows, then calls crun3. crun3 runs only if all
    ''' five minimizes succeed, because any failure jumps to the empty Catch.
    ''' </summary>
    Private Sub MainPictureChordM_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainPictureChordM.MouseDoubleClick

        Try
            Me.WindowState = FormWindowState.Minimized
            CreatePic1.WindowState = FormWindowState.Minimized
            CreatePic2.WindowState = FormWindowState.Minimized
            CreatePic3.WindowState = FormWindowState.Minimized
            CreatePic4.WindowState = FormWindowState.Minimized
            crun3()
        Catch
        End Try

    End Sub


    Private Sub RunSelectedLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunSelectedLink.Click

        Try
            ' Under Option Compare Text, both an empty box and a Nothing text compare equal to "",
            ' so either one shows the prompt.
            If SelectionLink.Text = "" Then
                MsgBox("Enter a Selection to Load." & vbCr & vbCr & "Entrar un Enlace para Cargar.", vbInformation, "Pelnelia")
            Else
                Try
                    ' Process.Start(String) opens the text as a file, document or program path;
                    ' any failure, such as a missing file, shows the retry message instead.
                    Process.Start(SelectionLink.Text)
                Catch ex As Exception
                    MsgBox("Please try with another file." & vbCr & vbCr & "Favor de Intentar con otro archivo.", vbInformation, "Pelnelia")
                End Try
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Keeps ChordsDJList1's visibility matching the check box. Setting Unchecked in the Else
    ''' branch doesn't change the state, so it raises no further event.
    ''' </summary>
    Private Sub HidePlist_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HidePlist.CheckedChanged

        Try
            If HidePlist.CheckState = CheckState.Checked Then
                ChordsDJList1.Visible = True
            Else : HidePlist.CheckState = CheckState.Unchecked
                ChordsDJList1.Visible = False
            End If
        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Clears the stored HidingPlist value and saves it before touching the UI. Checking HidePlist
    ''' then raises its own handler, which also sets the list visible.
    ''' </summary>
    Private Sub ViewTheList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewTheList.Click

        Try
            My.Settings.HidingPlist = Nothing
            My.Settings.Save()
            ChordsDJList1.Visible = True
            HidePlist.CheckState = CheckState.Checked
            MsgBox("Hide Playlist at Startup activated." & vbCr & vbCr & "Ocultar el Listado de Selecciones al Comienzo del Programa está activado.", vbInformation, "Pelnelia")
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Stores "Hide" in HidingPlist and saves it. Unchecking HidePlist raises its handler, which
    ''' hides the list as well.
    ''' </summary>
    Private Sub HideTheList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideTheList.Click

        Try
            My.Settings.HidingPlist = "Hide"
            My.Settings.Save()
            ChordsDJList1.Visible = False
            HidePlist.CheckState = CheckState.Unchecked
            MsgBox("Hide Playlist at Startup disactivated." & vbCr & vbCr & "Ocultar el Listado de Selecciones al Comienzo del Programa está desactivado.", vbInformation, "Pelnelia")
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Checking asks whether to turn on FadeOutInScnds too; unchecking does nothing beyond keeping
    ''' the box unchecked.
    ''' </summary>
    Private Sub fadeOutActionChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fadeOutActionChk.CheckedChanged

        Try
            If fadeOutActionChk.CheckState = CheckState.Checked Then
                ' New on the DialogResult value type just yields its zero value, which the
                ' MessageBox answer then replaces.
                Dim answer As New System.Windows.Forms.DialogResult
                answer = MessageBox.Show("Would you like to activate [FadeOut Mode] with the Stop Actions?" & vbCr & vbCr & vbCr & "¿Desea activar el modo [Dejar de oirse poco a poco] junto con detener las Acciones?" & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
                ' Only Yes checks FadeOutInScnds; No leaves fadeOutActionChk checked and
                ' FadeOutInScnds as it was.
                If answer = System.Windows.Forms.DialogResult.Yes Then
                    FadeOutInScnds.CheckState = CheckState.Checked
                End If
            Else : fadeOutActionChk.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors every change of CurrentFotoDisplaying into CurrentFotoDisplaying2, so the second box
    ''' always shows the same text.
    ''' </summary>
    Private Sub CurrentFotoDisplaying_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentFotoDisplaying.TextChanged

        Try
            CurrentFotoDisplaying2.Text = CurrentFotoDisplaying.Text
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Stores the current box text as the saved link, even when it is empty, then persists the
    ''' settings.
    ''' </summary>
    Private Sub SaveSelLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSelLink.Click

        Try
            My.Settings.SelectionSLink = SelectionLink.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears both the stored link and the box, then persists; no confirmation is shown.
    ''' </summary>
    Private Sub ResetSelLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetSelLink.Click

        Try
            My.Settings.SelectionSLink = Nothing
            SelectionLink.Text = ""
            My.Settings.Save()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub playergrpcontrls_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles playergrpcontrls.Move

    End Sub


    ''' <summary>
    ''' Left empty; clicks on backselec1 are handled by backselec1_MouseClick.
    ''' </summary>
    Private Sub backselec1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backselec1.Click

    End Sub


    ''' <summary>
    ''' Left empty; clicks on fowardselec1 are handled by fowardselec1_MouseClick.
    ''' </summary>
    Private Sub fowardselec1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fowardselec1.Click

    End Sub

    ''' <summary>
    ''' Keeps randomItems matching ModeBtn. Setting ModeBtn to False in the Else branch doesn't
    ''' change its state.
    ''' </summary>
    Private Sub ModeBtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeBtn.CheckedChanged


        Try
            If ModeBtn.Checked = True Then
                randomItems.CheckState = CheckState.Checked
            Else : randomItems.CheckState = CheckState.Unchecked
                ModeBtn.Checked = False
            End If
        Catch
        End Try

    End Sub

    Private Sub RemoveAllSelec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec.Click


    End Sub


    ''' <summary>
    ''' Whenever PlayerGroup1's height is anything other than 38, songsearcherup is swapped for
    ''' songsearch and Timer89 starts. In every case GroupUp is hidden, Timer52 starts and Groupdown
    ''' is shown.
    ''' </summary>
    Private Sub GroupUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp.Click

        Try
            If Me.PlayerGroup1.Height <> 38 Then
                songsearcherup.Visible = False
                Timer89.Enabled = True
                songsearch.Visible = True
            End If
            GroupUp.Visible = False : Timer52.Enabled = True : Groupdown.Visible = True
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Runs crun6 and discards any exception it raises.
    ''' </summary>
    Private Sub BackgArt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgArt.Click

        Try
            crun6()

        Catch Ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Resets the first picture window to the FinalArt2 resource and starts Timer25. Click is
    ''' raised before MouseClick, so this runs ahead of StopGallery_MouseClick.
    ''' </summary>
    Private Sub StopGallery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopGallery.Click

        Try

            CreatePic1.CreatePictureBox1.Image = My.Resources.FinalArt2

            Try
                Timer25.Start()
            Catch ex As Exception
            End Try

        Catch Ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Resets the first picture window to FinalArt2 and starts Timer33. It runs before
    ''' StartGallery_MouseClick, which sets the gallery options.
    ''' </summary>
    Private Sub StartGallery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartGallery.Click


        Try

            CreatePic1.CreatePictureBox1.Image = My.Resources.FinalArt2

            Try
                Timer33.Start()
            Catch ex As Exception
            End Try


        Catch Ex As Exception
        End Try


    End Sub

    Private Sub CPlayer_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub


    Private Sub CPlayer_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged

    End Sub


    ''' <summary>
    ''' MouseClick fires only for mouse clicks, so stopping Timer197 and unchecking the pop-out
    ''' movement on PlayerControl happen only when the mouse is used.
    ''' </summary>
    Private Sub StopGallery_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StopGallery.MouseClick


        Try
            Timer197.Stop()
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Turns on the picture-change, random-movement and selector options, records the picture count
    ''' and enables pop-out text movement. A failure in any step skips the steps after it.
    ''' </summary>
    Private Sub StartGallery_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartGallery.MouseClick

        Try
            PicChngeSel9.CheckState = CheckState.Checked
            RandomPicMvmnts2.CheckState = CheckState.Checked
            ActivarSelectores2.CheckState = CheckState.Checked
            ' The integer count is converted to text for the label, so for example 12 items show
            ' "12".
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count
            MainPicRandomChk.CheckState = CheckState.Checked
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try

    End Sub


    Private Sub playselec1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playselec1.MouseClick

        Try
            ' This is a text comparison under Option Compare Text, not a numeric one. An empty box
            ' or "0" exits, and "5" continues.
            If Me.TCount.Text <= "0" Then Exit Sub
            REVERSEPLAYER.CreatePictureBox1.Enabled = True
            FOWARDPLAYER.CreatePictureBox1.Enabled = True
            Unpause1.Enabled = True
            ' The reverse and forward picture boxes and the transport buttons are enabled before
            ' player1 runs. Unpause1 stays enabled but hidden until a pause shows it.
            player1()
            Me.cmplayer1.Visible = True
            Me.Unpause1.Enabled = True : Me.Unpause1.Visible = False : backselec1.Enabled = True : fowardselec1.Enabled = True
            My.Forms.Menu.Unpause.Enabled = True
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Advances to the next playlist entry and plays it. When randomplayers is checked, playback is
    ''' first reset the way stopselec does it, but Pause1 and Unpause1 keep their visibility.
    ''' </summary>
    Private Sub fowardselec1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fowardselec1.MouseClick, fowardselec1.MouseDoubleClick

        Try

            If randomplayers.CheckState = CheckState.Checked Then
                Try
                    playselec1.Visible = True
                    Timer1.Stop()
                    Timer7.Stop()
                    PicQuick1.BackgroundImage = My.Resources.photo
                    ProgressBar1.Value = 0
                    cmplayer1.URL = ""
                    If My.Forms.Player1.Visible = True Then My.Forms.Player1.MainUnpause.Visible = False : My.Forms.Player1.MainPause.Visible = False : My.Forms.Player1.MainPlay.Visible = True

                Catch
                End Try
            End If
            ' With one entry or none there is nowhere to move, so only the optional reset happens.
            If ChordsDJList1.Items.Count <= 1 Then Exit Sub
            Try
                ' From index 4 of 5 items, setting index 5 throws; the inner Catch skips player1,
                ' so nothing new plays. With no selection (-1), the first item is selected.
                ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex + 1
                player1()
                Me.cmplayer1.Visible = True
                ' Shows the selected entry's text and its one-based position, e.g. index 2 shows
                ' "3".
                SelectionRunning.Text = ChordsDJList1.SelectedItem : indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
            Catch
            End Try

        Catch ex As Exception



        End Try

    End Sub


    ''' <summary>
    ''' Steps back one playlist entry and plays it, after the same optional randomplayers reset as
    ''' the forward handler.
    ''' </summary>
    Private Sub backselec1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles backselec1.MouseClick, backselec1.MouseDoubleClick

        Try

            If randomplayers.CheckState = CheckState.Checked Then
                Try
                    playselec1.Visible = True
                    Timer1.Stop()
                    Timer7.Stop()
                    PicQuick1.BackgroundImage = My.Resources.photo
                    ProgressBar1.Value = 0
                    cmplayer1.URL = ""
                    If My.Forms.Player1.Visible = True Then My.Forms.Player1.MainUnpause.Visible = False : My.Forms.Player1.MainPause.Visible = False : My.Forms.Player1.MainPlay.Visible = True

                Catch
                End Try
            End If
            If ChordsDJList1.Items.Count <= 1 Then Exit Sub
            Try
                ' The guard keeps the index at 0 on the first entry, so player1 plays that entry
                ' again instead of failing. A selection of -1 is also left unchanged.
                If ChordsDJList1.SelectedIndex > 0 Then ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex - 1
                player1()
                Me.cmplayer1.Visible = True
                SelectionRunning.Text = ChordsDJList1.SelectedItem : indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
            Catch
            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns everything to the stopped state: timers stop, the thumbnail resets, progress returns
    ''' to 0 and cmplayer1's URL is cleared. Only Play stays visible.
    ''' </summary>
    Private Sub stopselec_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles stopselec.MouseClick, stopselec.MouseDoubleClick

        Try
            playselec1.Visible = True
            Pause1.Visible = False
            Unpause1.Visible = False
            Timer1.Stop()
            Timer7.Stop()
            PicQuick1.BackgroundImage = My.Resources.photo
            ProgressBar1.Value = 0
            cmplayer1.URL = ""
            ' Reading My.Forms.Player1 creates its default instance if there isn't one yet; a new
            ' instance isn't visible, so its buttons are skipped.
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainUnpause.Visible = False
                My.Forms.Player1.MainPause.Visible = False
                My.Forms.Player1.MainPlay.Visible = True
            End If
        Catch

        End Try

    End Sub

    Private Sub Pause1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pause1.MouseClick, Pause1.MouseDoubleClick

        Try
            ' A stopped player has nothing to pause, so the buttons are left alone.
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Exit Sub
            End If
            Unpause1.Enabled = True
            Unpause1.Visible = True
            cmplayer1.Ctlcontrols.pause()
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainUnpause.Visible = True
                My.Forms.Player1.MainPlay.Visible = False
                My.Forms.Player1.MainPause.Visible = False
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Resumes cmplayer1 and swaps Unpause1 for Pause1. The Player1 form's buttons are mirrored
    ''' only while it is visible.
    ''' </summary>
    Private Sub Unpause1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Unpause1.MouseClick, Unpause1.MouseDoubleClick

        Try
            cmplayer1.Ctlcontrols.play()
            Unpause1.Visible = False
            Pause1.Visible = True
            My.Forms.Menu.Unpause.Enabled = True

            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainUnpause.Visible = False
                My.Forms.Player1.MainPlay.Visible = False
                My.Forms.Player1.MainPause.Visible = True
            End If
        Catch

        End Try

    End Sub

    Private Sub CueSong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CueSong.Click

        Try
            ' Random, random-player and fade modes are cleared only after the user confirms; No
            ' cancels the whole cue.
            If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Or FadeOutInScnds.CheckState = CheckState.Checked Then
                If MessageBox.Show("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    randomItems.CheckState = CheckState.Unchecked
                    randomplayers.CheckState = CheckState.Unchecked
                    FadeOutInScnds.CheckState = CheckState.Unchecked
                Else
                    Exit Sub
                End If
            End If
            Dim item As String
            Dim L As Integer
            Dim found As Boolean = False
            Dim find As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Pelnelia")
            ' InputBox returns "" on Cancel, as well as for an empty entry, so both cases stop
            ' here.
            If find = "" Then Exit Sub
            search.Text = find
            ' Every entry is checked, and each match becomes the selection, so the last match
            ' wins. srchnum is rewritten on each pass and ends as the last match's one-based
            ' position.
            For L = 0 To ChordsDJList1.Items.Count - 1
                item = ChordsDJList1.Items.Item(L)
                ' InStr returns the match position, and any nonzero position counts as True.
                ' Lowercasing both sides plus the text compare makes the search ignore case.
                If InStr(item.ToLower, search.Text.ToLower, CompareMethod.Text) Then
                    ChordsDJList1.SelectedIndex = L
                    found = True
                End If
                srchnum.Text = ChordsDJList1.SelectedIndex + 1
            Next L
            ' With no match the earlier selection is kept, though srchnum has already been
            ' overwritten with its position.
            If Not found Then Exit Sub
            Try
                ' A last match at "1" (or "-1") selects the first entry, and so does a value above
                ' the item count. Otherwise the selection steps back one: a last match at index 3
                ' leaves srchnum at "4" and, when neither earlier test holds, index 2 selected.
                If srchnum.Text = "-1" Or srchnum.Text = "1" Then
                    ChordsDJList1.SelectedIndex = "0"
                ElseIf (srchnum.Text > (ChordsDJList1.Items.Count) Or srchnum.Text < "-1") Then
                    ChordsDJList1.SelectedIndex = "0"
                Else
                    ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex - 1
                End If
            Catch
            End Try
        Catch ex As Exception

        End Try

    End Sub


End Class
