' Handlers in this part of the form drive two embedded browsers, step through and clear the
' picture list on CPlayer, and switch which of four category panels fills the form. Both browsers
' take the address typed into a text box once Enter is pressed, and the first one can also read
' that text aloud when CreatePic9's voice option is checked. Many MouseMove handlers share the
' mPrevPos field so that dragging with the left button on any of those surfaces moves the whole
' form. The category handlers hide every content view and show one chosen panel docked to fill,
' but only while a network connection is reported. Some of them first fade this form and
' CreatePic12 out, then fade this form back in. Exceptions in every handler are caught and
' dropped, so a failed step simply stops that handler.
Imports System
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Threading
Imports Microsoft.VisualBasic
Imports System.Net.NetworkInformation

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three panels, together with CategorySelection, are the category pages that the
    ''' navigation handlers switch between, with one docked to fill and the rest hidden and
    ''' undocked.
    ''' </summary>
    Friend WithEvents CategorySelection2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CategorySelection3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CategorySelection4 As System.Windows.Forms.TableLayoutPanel


    ''' <summary>
    ''' Navigation starts only when Enter is pressed in the address box, and the voice step runs
    ''' after it, so a failure in speech never stops the page from loading.
    ''' </summary>
    Private Sub CurrentWebPageDisp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CurrentWebPageDisp.KeyPress

        Try
            ' Keys.Enter has the value 13, which matches the carriage return character that Enter
            ' produces in KeyPress.
            If Asc(e.KeyChar) = Keys.Enter Then

                'NEW WEB BROWSER IMPLEMENTATION(IE ENGINE/XP,WIN 7,8)
                WebBrowser1.Navigate(CurrentWebPageDisp.Text)


                'READS THE TYPED WORDS ALOUD
                If CreatePic9.ActivateVoiceMan.CheckState = CheckState.Checked Then

                    ' The inner Try keeps a missing or failing speech engine from reaching the
                    ' outer handler, and the page that was already requested keeps loading.
                    Try
                        Dim CopyWords As String = CurrentWebPageDisp.Text
                        ' The voice is created by late binding through COM on each Enter press,
                        ' and Speak runs synchronously by default, so the form waits until the
                        ' whole text has been spoken.
                        Dim ReadingMachine = CreateObject("SAPI.spvoice")
                        ReadingMachine.Speak(CopyWords)
                    Catch ex As Exception

                    End Try

                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub WebGoHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebGoHome.Click
        Try
            WebBrowser1.GoHome()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebGoBackWard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebGoBackWard.Click
        Try
            WebBrowser1.GoBack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebGoFoward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebGoFoward.Click
        Try
            WebBrowser1.GoForward()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling NewWindow keeps any link or script that would open a new window from doing so,
    ''' and the page stays in this control instead.
    ''' </summary>
    Private Sub WebBrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Try
            e.Cancel = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This works like the web address box but drives WebBrowser3, and the typed text, whether a
    ''' web address or a local path, is passed to Navigate as it stands.
    ''' </summary>
    Private Sub FileExlporerTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FileExlporerTxt.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                WebBrowser3.Navigate(FileExlporerTxt.Text)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBack.Click
        Try
            WebBrowser3.GoBack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GoFoward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoFoward.Click
        Try
            WebBrowser3.GoForward()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NextPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPic.Click
        Try
            ' This moves the selection forward by one entry, for example from 3 to 4. An index
            ' at or past Items.Count makes the ListBox throw, and the catch then leaves the
            ' selection unchanged.
            CPlayer.BackGPictureListbox.SelectedIndex = CPlayer.BackGPictureListbox.SelectedIndex + 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PreviousPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousPic.Click
        Try
            ' This moves the selection back by one entry. At the first entry nothing changes.
            If CPlayer.BackGPictureListbox.SelectedIndex > 0 Then CPlayer.BackGPictureListbox.SelectedIndex = CPlayer.BackGPictureListbox.SelectedIndex - 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RemoveOnePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveOnePic.Click

        Try
            ' RemoveAt takes out the selected row itself, even when duplicate entries exist.
            If CPlayer.BackGPictureListbox.SelectedIndex >= 0 Then CPlayer.BackGPictureListbox.Items.RemoveAt(CPlayer.BackGPictureListbox.SelectedIndex)
            ' The count is written back after the removal, so the label and the slide counter
            ' below always match the list, for example dropping from 5 to 4 entries.
            CPlayer.BAckGMainPicLbQty.Text = CPlayer.BackGPictureListbox.Items.Count

            ' Both the background and the foreground image are reset to the FinalArt2 resource, so
            ' the removed picture no longer shows.
            CreatePictureBox1.BackgroundImage = My.Resources.FinalArt2
            CreatePictureBox1.Image = My.Resources.FinalArt2


            ' FormatNumber with 0 decimals turns the count text into a grouped whole number, for
            ' example 1234 becomes "1,234" and an empty list shows "0".
            PictureSlides.Text = FormatNumber(CPlayer.BAckGMainPicLbQty.Text, 0)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This clears every picture entry, then resets the count, the preview images and the slide
    ''' counter in the same order as the single-removal handler.
    ''' </summary>
    Private Sub RemoveAllPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllPics.Click

        Try
            CPlayer.BackGPictureListbox.Items.Clear()
            CPlayer.BAckGMainPicLbQty.Text = CPlayer.BackGPictureListbox.Items.Count


            CreatePictureBox1.BackgroundImage = My.Resources.FinalArt2
            CreatePictureBox1.Image = My.Resources.FinalArt2


            PictureSlides.Text = FormatNumber(CPlayer.BAckGMainPicLbQty.Text, 0)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureSlides_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureSlides.Click
        Try

            ' A click appends the tag to the formatted count, so 12 pictures show as "12[ SLIDES
            ' ]", and a double-click below clears the text again.
            PictureSlides.Text = FormatNumber(CPlayer.BAckGMainPicLbQty.Text, 0) + "[ SLIDES ]"



        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureSlides_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureSlides.MouseDoubleClick

        Try
            PictureSlides.Text = ""
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This is the first of the MouseMove handlers that share mPrevPos, so moving the pointer over
    ''' any of them updates the same stored grab point.
    ''' </summary>
    Private Sub MyPicturesDisplay_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyPicturesDisplay.MouseMove

        Try
            ' d is how far the pointer moved since the last event, measured in this control's
            ' client coordinates.
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                ' After the form moves by d, the pointer sits at its old place within the control
                ' again, so the grab point is kept as the old value. For example, with mPrevPos at
                ' (10,10) and the pointer at (15,12), d is (5,2), the form moves right 5 and down
                ' 2, and mPrevPos stays (10,10).
                mPrevPos = e.Location - d
                Exit Sub
            End If
            ' Without the left button held, the stored point simply follows the pointer, so the
            ' first step of a drag is measured from where the pointer last hovered.
            mPrevPos = e.Location
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' A double-click on the first category panel checks MaxWebPreviewSrn, and a plain click on the
    ''' file explorer or the web preview clears it again.
    ''' </summary>
    Private Sub CategorySelection_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CategorySelection.MouseDoubleClick

        Try
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Dragging the first category panel uses the same mPrevPos logic as the picture display above.
    ''' </summary>
    Private Sub CategorySelection_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CategorySelection.MouseMove
        '===========================================================
        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location
        Catch ex As Exception

        End Try

        '===========================================================
    End Sub

    ''' <summary>
    ''' The checkbox is cleared only when none of the video or desk mix modes on PelneliaSelect is
    ''' checked, and if any of them is checked the handler leaves it unchanged.
    ''' </summary>
    Private Sub PelneliaFileExplorer_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PelneliaFileExplorer.MouseClick
        '===========================================================

        Try
            ' Or here evaluates every operand with no short-circuit, so all the listed checkboxes
            ' are read on every click.
            If PelneliaSelect.VideoDeskMix.Checked = True Or PelneliaSelect.VideoWeb.Checked = True Or PelneliaSelect.VideoMix.Checked = True Or PelneliaSelect.MultipleVideoView.Checked = True Or PelneliaSelect.MultipleVideoView.Checked = True Or PelneliaSelect.DeskMix.Checked = True Then
                Exit Sub
            Else

                PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PelneliaFileExplorer_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PelneliaFileExplorer.MouseMove
        '===========================================================
        Try
            ' Calculate the distance moved by the mouse.
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location
        Catch ex As Exception

        End Try

        '===========================================================
    End Sub

    ''' <summary>
    ''' Panels 1 to 5, 7 and 8 each repeat the same drag logic, so a change to the dragging
    ''' behaviour has to be made in every copy.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove

        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TableLayoutPanel2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel2.MouseMove

        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TableLayoutPanel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel3.MouseMove

        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TableLayoutPanel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel4.MouseMove

        Try

            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TableLayoutPanel5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel5.MouseMove

        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel7.MouseMove

        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel8.MouseMove
        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This matches the file explorer click handler, clearing MaxWebPreviewSrn unless one of the
    ''' video or desk mix modes is active.
    ''' </summary>
    Private Sub WebPreviewDisplay_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebPreviewDisplay.MouseClick
        '=============================================
        Try
            If PelneliaSelect.VideoDeskMix.Checked = True Or PelneliaSelect.VideoWeb.Checked = True Or PelneliaSelect.VideoMix.Checked = True Or PelneliaSelect.MultipleVideoView.Checked = True Or PelneliaSelect.MultipleVideoView.Checked = True Or PelneliaSelect.DeskMix.Checked = True Then
                Exit Sub
            Else
                PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Dragging on the web preview moves the form through the shared mPrevPos value, just like the
    ''' panels.
    ''' </summary>
    Private Sub WebPreviewDisplay_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebPreviewDisplay.MouseMove
        '===========================================================
        Try
            Dim d As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
                Exit Sub
            End If
            mPrevPos = e.Location

        Catch ex As Exception

        End Try

        '===========================================================
    End Sub

    ''' <summary>
    ''' NextCat goes straight to CategorySelection2 without the fade used by the other category
    ''' handlers.
    ''' </summary>
    Private Sub NextCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextCat.Click
        Try
            ' GetIsNetworkAvailable only reports whether some network interface is up, not whether
            ' the internet can be reached, and the message below shows only when it returns False.
            If NetworkInterface.GetIsNetworkAvailable = True Then

                ' Each content view is hidden and undocked first, so only the chosen category
                ' panel is left docked to fill the form.
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                SpeechModule.Visible = False
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None


                ' The other category panels are hidden as well, keeping the rule that at most one
                ' of the four is shown at a time.
                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None
                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None
                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                ' The panel is made visible before it is docked to fill, and that docking sizes it
                ' to the free area of its parent.
                CategorySelection2.Visible = True
                CategorySelection2.Dock = DockStyle.Fill

            Else
                ' Chr(13) breaks the message onto a second line, and the form is kept visible so
                ' the user stays on the current view.
                MsgBox("No available Internet Detected" + Chr(13) + "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only where it is wired up elsewhere, and when
    ''' it runs it fades out, fades in, and then shows CategorySelection3.
    ''' </summary>
    Private Sub NextCat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            ' i1 steps 90, 80, and so on down to 10, giving nine opacity levels from 0.9 to 0.1
            ' for both this form and CreatePic12, and it stops once it reaches 0.
            Dim i1 As Integer = 90
            Do
                Me.Opacity = i1 / 100
                ' Thread.Sleep blocks the UI thread, so Refresh is needed to paint each opacity
                ' step before the pause, or only the final state would appear.
                Me.Refresh()
                CreatePic12.Opacity = i1 / 100
                CreatePic12.Refresh()
                Thread.Sleep(50)
                i1 = i1 + (-1 * 10)
            Loop Until i1 < 10

            ' The fade-in starts fully transparent and rises by 0.1 every 100 ms until the value
            ' passes 1.1, so it takes about twelve steps.
            Dim i2 As Double = 0
            Do
                Me.Opacity = i2
                Me.Refresh()
                Thread.Sleep(100)
                i2 = i2 + 0.1
            Loop Until i2 > 1.1
            ' The Opacity property holds any value above 1 at full opacity, so this leaves the
            ' form fully opaque after the fade.
            Me.Opacity = 100
            ' CreatePic12 is hidden after its fade-out whether or not the network check below
            ' succeeds.
            CreatePic12.Visible = False

            ' The panel switch happens only after both fades have finished, so without a network
            ' the user sees the fade and then the message.
            If NetworkInterface.GetIsNetworkAvailable = True Then

                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None

                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None


                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None

                CategorySelection2.Visible = False

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None

                CategorySelection4.Visible = False
                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                CategorySelection.Visible = False

                ' CategorySelection3 ends up as the only category panel that is shown and filled.
                CategorySelection3.Visible = True
                CategorySelection3.Dock = DockStyle.Fill
                CategorySelection3.Visible = True


            Else

                MsgBox("No available Internet Detected" + Chr(13) + "Please Check Connectivity")
                Me.Visible = True

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Despite its name, this runs the same fade sequence and then shows CategorySelection4, and it
    ''' has no Handles clause of its own.
    ''' </summary>
    Private Sub TableLayoutPanel10_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        Try
            ' A fade placed inside a Paint handler calls Refresh, which paints again, so this is
            ' only safe while it stays unwired from a Paint event.
            Dim i1 As Integer = 90
            Do
                Me.Opacity = i1 / 100
                Me.Refresh()
                CreatePic12.Opacity = i1 / 100
                CreatePic12.Refresh()
                Thread.Sleep(50)
                i1 = i1 + (-1 * 10)
            Loop Until i1 < 10

            Dim i2 As Double = 0
            Do
                Me.Opacity = i2
                Me.Refresh()
                Thread.Sleep(100)
                i2 = i2 + 0.1
            Loop Until i2 > 1.1
            Me.Opacity = 100
            CreatePic12.Visible = False

            If NetworkInterface.GetIsNetworkAvailable = True Then

                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None

                CategorySelection2.Visible = False

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None

                CategorySelection3.Visible = False


                ' CategorySelection4 is shown and docked to fill before CategorySelection is
                ' hidden, and the final layout is the same as with any other order.
                CategorySelection4.Visible = True
                CategorySelection4.Dock = DockStyle.Fill
                CategorySelection4.Visible = True

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None
                CategorySelection.Visible = False


            Else

                MsgBox("No available Internet Detected" + Chr(13) + "Please Check Connectivity")
                Me.Visible = True

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' After the same fade, this returns to the first panel, CategorySelection, and hides panels 2
    ''' to 4.
    ''' </summary>
    Private Sub PreviousCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Dim i1 As Integer = 90
            Do
                Me.Opacity = i1 / 100
                Me.Refresh()
                CreatePic12.Opacity = i1 / 100
                CreatePic12.Refresh()
                Thread.Sleep(50)
                i1 = i1 + (-1 * 10)
            Loop Until i1 < 10

            Dim i2 As Double = 0
            Do
                Me.Opacity = i2
                Me.Refresh()
                Thread.Sleep(100)
                i2 = i2 + 0.1
            Loop Until i2 > 1.1
            Me.Opacity = 100
            CreatePic12.Visible = False

            If NetworkInterface.GetIsNetworkAvailable = True Then

                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None
                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
                CategorySelection2.Visible = False
                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None
                CategorySelection3.Visible = False
                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None
                CategorySelection4.Visible = False

                ' The first category panel is left as the only visible panel, docked to fill.
                CategorySelection.Visible = True
                CategorySelection.Dock = DockStyle.Fill
                CategorySelection.Visible = True


            Else
                MsgBox("No available Internet Detected" + Chr(13) + "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' This fades out and in like the others and then returns to CategorySelection2, which gives
    ''' the same result as NextCat apart from the fade.
    ''' </summary>
    Private Sub PreviousCat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Try
            Dim i1 As Integer = 90
            Do
                Me.Opacity = i1 / 100
                Me.Refresh()
                CreatePic12.Opacity = i1 / 100
                CreatePic12.Refresh()
                Thread.Sleep(50)
                i1 = i1 + (-1 * 10)
            Loop Until i1 < 10

            Dim i2 As Double = 0
            Do
                Me.Opacity = i2
                Me.Refresh()
                Thread.Sleep(100)
                i2 = i2 + 0.1
            Loop Until i2 > 1.1
            Me.Opacity = 100
            CreatePic12.Visible = False

            If NetworkInterface.GetIsNetworkAvailable = True Then

                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None

                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                ' Panel 2 is shown and docked to fill first, and then panels 3, 4 and the first
                ' panel are hidden and undocked.
                CategorySelection2.Visible = True
                CategorySelection2.Dock = DockStyle.Fill
                CategorySelection2.Visible = True

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None
                CategorySelection3.Visible = False
                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None
                CategorySelection4.Visible = False
                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None
                CategorySelection.Visible = False

            Else

                MsgBox("No available Internet Detected" + Chr(13) + "Please Check Connectivity")
                Me.Visible = True

            End If
        Catch ex As Exception

        End Try


    End Sub

End Class
