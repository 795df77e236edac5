' Handles clicks for the numbered decks 2, 3, 4, 6 and 7 of the CPlayer form. The handlers open a
' shared search panel, fill a deck's list with image paths found under four folder roots, show or
' hide a deck's player control, and switch deck 2 between its web view and its player. Most
' handlers swallow exceptions, but the picture searches report theirs in an English and Spanish
' message. Because of Option Compare Text, string comparisons with = in this file ignore case,
' which applies to the ConfPlayView2 test near the end.
Option Compare Text

Imports System.IO
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking MovingIcons only starts Timer367. If starting it throws, the error is silently
    ''' ignored.
    ''' </summary>
    Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles MovingIcons.Click
        Try
            Timer367.Start()
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Puts deck 4 back into its stopped state: the play button is visible, both pause buttons are
    ''' hidden, Timer4 and Timer10 are stopped, the progress bar is at 0 and the preview shows the
    ''' default photo resource. Each step runs in order inside one Try, so an exception part way
    ''' through leaves the later controls unchanged.
    ''' </summary>
    Public Sub stopselecPno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles stopselec4.Click
        Try
            playselec4.Visible = True
            Pause4.Visible = False
            Unpause4.Visible = False
            Timer4.Stop()
            Timer10.Stop()
            ProgressBar4.Value = 0
            PicQuick4.BackgroundImage = My.Resources.photo
            ' Empties the deck's media URL after the timers are stopped and the display is reset,
            ' leaving nothing loaded on cmplayer4.
            cmplayer4.URL = ""
            ' The Player4 form's MainPlay, MainPause and MainUnpause buttons are set to match only
            ' while that form is visible. When it is hidden, its buttons keep whatever state they
            ' had.
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainUnpause.Visible = False
                My.Forms.Player4.MainPause.Visible = False
                My.Forms.Player4.MainPlay.Visible = True
            Else : End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Opens SearchOptPanel at a fixed 273 by 239 size. The deck 2 and deck 6 search buttons open
    ''' the same panel at the same size, so the panel looks identical whichever deck asked for it.
    ''' </summary>
    Public Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchFiles4.Click
        Try
            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills deck 4's list with image paths from Pictures, Music, Desktop and the fixed folder, in
    ''' that order. Any failure stops the search and shows its message.
    ''' </summary>
    Public Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles4.Click
        Try
            ' The list is cleared first, so a new search replaces the entries instead of
            ' appending them again.
            ChordsDJList4.Items.Clear()
            ' get the files, including sub-folders
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyPictures,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList4.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList4.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.Desktop,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList4.Items.Add(foundFile)
            Next
            ' FileSystem.GetFiles throws if this folder does not exist. Entries from the three
            ' earlier roots stay in the list before the message appears. For example, with 5
            ' images under Pictures, none elsewhere, and no such folder, the list holds 5 paths
            ' and the warning is shown.
            Dim path As String = "C:\CmPictures"
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                path,
            FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList4.Items.Add(foundFile)
            Next
        Catch ex As Exception
            ' The message joins the English text, the Spanish text and the exception's own
            ' message, with blank lines between them made from pairs of vbCr.
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Hides deck 4's player control and nothing else. The playerView4 handler below is its
    ''' counterpart and shows the control again.
    ''' </summary>
    Public Sub ViewFrontPic1pno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide4.Click
        Try
            cmplayer4.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    Public Sub HideFrontPic1pno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView4.Click
        Try
            cmplayer4.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same shared search panel as the deck 4 and deck 6 buttons.
    ''' </summary>
    Public Sub Button91_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchFiles2.Click
        Try
            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True
        Catch ex As Exception
        End Try
    End Sub



    Public Sub Button91_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchFiles6.Click
        Try
            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same recursive four-root search as the deck 4 handler, but it fills ChordsDJList3. Clearing
    ''' first means a repeated click replaces the results rather than doubling them. An unreadable
    ''' sub-folder or a missing C:\CmPictures ends the search early, keeping the paths added so far.
    ''' </summary>
    Public Sub hideCtrlGroupView3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles3.Click
        Try
            ChordsDJList3.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyPictures,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList3.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList3.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.Desktop,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList3.Items.Add(foundFile)
            Next
            Dim path As String = "C:\CmPictures"
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                path,
            FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList3.Items.Add(foundFile)
            Next
        Catch ex As Exception
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Deck 2's version of the picture search. It follows the same root order and the same
    ''' stop-on-first-error rule, and writes only to ChordsDJList2.
    ''' </summary>
    Public Sub hideCtrlGroupView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles2.Click
        Try
            ChordsDJList2.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyPictures,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList2.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList2.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.Desktop,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList2.Items.Add(foundFile)
            Next
            Dim path As String = "C:\CmPictures"
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                path,
            FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList2.Items.Add(foundFile)
            Next
        Catch ex As Exception
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Despite the 5 in its name, this handler answers SearchPicfiles6 and fills ChordsDJList6,
    ''' using the same roots and patterns as the other decks.
    ''' </summary>
    Public Sub hideCtrlGroupView5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles6.Click
        Try
            ChordsDJList6.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyPictures,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList6.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList6.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.Desktop,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList6.Items.Add(foundFile)
            Next
            Dim path As String = "C:\CmPictures"
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                path,
            FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList6.Items.Add(foundFile)
            Next
        Catch ex As Exception
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Answers SearchPicfiles7 and fills ChordsDJList7. If you change the folder roots or patterns,
    ''' the deck 2, 3, 4 and 6 searches must be changed too, because each has its own copy.
    ''' </summary>
    Public Sub hideCtrlGroupView6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles7.Click
        Try
            ChordsDJList7.Items.Clear()
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyPictures,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList7.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.MyMusic,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList7.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                My.Computer.FileSystem.SpecialDirectories.Desktop,
                FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList7.Items.Add(foundFile)
            Next
            Dim path As String = "C:\CmPictures"
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                path,
            FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList7.Items.Add(foundFile)
            Next
        Catch ex As Exception
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Shows deck 2's player. ViewFrontPic2_Click, wired to playerhide2, hides it again.
    ''' </summary>
    Public Sub HideFrontPic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView2.Click
        Try
            cmplayer2.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Public Sub HideFrontPic3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView3.Click
        Try
            cmplayer3.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Answers playerView6 and shows cmplayer6. The 5 in the name does not match the deck it
    ''' drives.
    ''' </summary>
    Public Sub HideFrontPic5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView6.Click
        Try
            cmplayer6.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    Public Sub HideFrontPic6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView7.Click
        Try
            cmplayer7.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides cmplayer2. Only the player's visibility changes, and its list and other controls are
    ''' left alone.
    ''' </summary>
    Public Sub ViewFrontPic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide2.Click
        Try
            cmplayer2.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ViewFrontPic3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide3.Click
        Try
            cmplayer3.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Answers playerhide6 and hides cmplayer6.
    ''' </summary>
    Public Sub ViewFrontPic5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide6.Click
        Try
            cmplayer6.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Answers playerhide7 and hides cmplayer7.
    ''' </summary>
    Public Sub ViewFrontPic6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide7.Click
        Try
            cmplayer7.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns deck 2 from its line-control view. The player and its list are shown again and
    ''' viewlinecontrolB is hidden.
    ''' </summary>
    Public Sub HideWebPgBrw2_Click(sender As Object, e As EventArgs) Handles HideWebPgBrw2.Click
        Try
            cmplayer2.Visible = True
            ChordsDJList2.Visible = True
            viewlinecontrolB.Visible = False
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Deck 3's version of the same step, hiding viewlinecontrolC.
    ''' </summary>
    Public Sub HideWebPgBrw3_Click(sender As Object, e As EventArgs) Handles HideWebPgBrw3.Click
        Try
            cmplayer3.Visible = True
            ChordsDJList3.Visible = True
            viewlinecontrolC.Visible = False
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Answers HideWebPgBrw6 and restores deck 6's player and list while hiding viewlinecontrolF.
    ''' This handler has no Try, unlike the deck 2 and 3 versions, so an exception here reaches the
    ''' caller.
    ''' </summary>
    Public Sub HideWebPgBrw5_Click(sender As Object, e As EventArgs) Handles HideWebPgBrw6.Click
        cmplayer6.Visible = True
        ChordsDJList6.Visible = True
        viewlinecontrolF.Visible = False

    End Sub
    ''' <summary>
    ''' Answers HideWebPgBrw7 for deck 7 and hides viewlinecontrolG. Like the deck 6 handler, it has
    ''' no Try.
    ''' </summary>
    Public Sub HideWebPgBrw6_Click(sender As Object, e As EventArgs) Handles HideWebPgBrw7.Click
        cmplayer7.Visible = True
        ChordsDJList7.Visible = True
        viewlinecontrolG.Visible = False


    End Sub

    ''' <summary>
    ''' Switches deck 2 toward its web page. The helper that runs depends on the ConfPlayView2
    ''' setting, and the button states and the hidden player are the same in both cases.
    ''' </summary>
    Public Sub GotoWebPage2_Click1(sender As Object, e As EventArgs) Handles GotoWebPage2.Click
        Try
        ' Because of Option Compare Text, "active" or "ACTIVE" also selects this branch. Any other
        ' value, including an empty one, goes to WebOff.
        If My.Settings.ConfPlayView2 = "Active" Then
            Call weboffSet1()
            ' With = in VB, a Nothing string and an empty string both count as Nothing here.
            ' Either way the outcome is the same: ViewWebBrw2 is enabled and GotoWebPage2 is
            ' disabled, so this button stays unclickable until other code enables it.
            If My.Settings.webdjbrow2 = Nothing Then
                ViewWebBrw2.Enabled = True
                GotoWebPage2.Enabled = False
            Else
                ViewWebBrw2.Enabled = True
                GotoWebPage2.Enabled = False
            End If


            ' The player is hidden only after the helper has run, so if weboffSet1 throws,
            ' cmplayer2 stays visible.
            cmplayer2.Visible = False

        Else
            ' This is the branch taken when ConfPlayView2 is anything other than "Active". It
            ' calls WebOff in place of weboffSet1 and then sets the same button states.
            Call WebOff()
            If My.Settings.webdjbrow2 = Nothing Then
                ViewWebBrw2.Enabled = True
                GotoWebPage2.Enabled = False
            Else

                ViewWebBrw2.Enabled = True
                GotoWebPage2.Enabled = False
            End If
            ' As in the first branch, hiding cmplayer2 comes last, so an exception from WebOff
            ' leaves the player on screen.
            cmplayer2.Visible = False
            End If
        Catch
        End Try
    End Sub
End Class
