' A bilingual start menu: on load the form fades in, makes sure three working folders exist on
' drive C and starts a background sound. Its entry buttons fade it out, minimise it and show
' LoadScreen and then CPlayer. AccessCMdia and the player-count buttons also lock the layout
' buttons. The caption boxes lsbox and rsbox carry paired English and Spanish captions, and each
' hover, leave and entry handler rewrites them. Custom text is used when present, with lsTextInp
' feeding rsbox and rstextInp feeding lsbox. The form and Panel1 share mPrevPos for dragging, and
' nearly every handler swallows its own exceptions.
Option Compare Text

Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that the Handles clauses below can bind to their events.
    ''' </summary>
    Friend WithEvents TwoPScanActv As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents FolderWizard As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Public WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents YouCreateCol As System.Windows.Forms.CheckBox
    Friend WithEvents VideosCollageLoad As System.Windows.Forms.Button
    Friend WithEvents CollageIII As System.Windows.Forms.CheckBox
    Friend WithEvents ResetPlysViewers As System.Windows.Forms.Button
    Friend WithEvents SelecMusicCol As System.Windows.Forms.CheckBox
    Friend WithEvents RdomPresentations As System.Windows.Forms.CheckBox
    Friend WithEvents addBgndChange As System.Windows.Forms.CheckBox
    Friend WithEvents rlab1 As System.Windows.Forms.TextBox
    Friend WithEvents rlab2 As System.Windows.Forms.TextBox
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ScanActv As System.Windows.Forms.CheckBox
    Friend WithEvents FilesCollage As System.Windows.Forms.CheckBox
    Friend WithEvents FilesAdd As System.Windows.Forms.Button

    ''' <summary>
    ''' Clearing LoadScreen here and in FormClosing means the next DoorUnlock click finds it Nothing
    ''' and runs the fade and the loading screen.
    ''' </summary>
    Private Sub Menu_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            My.Settings.LoadScreen = Nothing
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fades the form out in 9 steps (opacity 0.9 down to 0.1, 50 ms each, about 450 ms on the UI
    ''' thread). The End statement then stops the whole program at once, so closing this menu also
    ''' closes every other form.
    ''' </summary>
    Private Sub Menu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            My.Settings.LoadScreen = Nothing
            Dim doubleVal As Integer = 90
            While doubleVal >= 10
                Me.Opacity = doubleVal / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                doubleVal -= 10
            End While
            End
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes a shell .lnk file into ShortcutDirectory through the WSH COM object. It points at
    ''' filepath, takes icon index 0 from the target and uses the target path as its working
    ''' directory. There is no Try here, so COM or file errors reach the caller.
    ''' </summary>
    Public Sub Createshortcut(ByVal filepath As String, ByVal ShortcutDirectory As String, ByVal Description As String)
        Dim wsShell As New IWshRuntimeLibrary.WshShell
        Dim FinalShortcut As IWshRuntimeLibrary.IWshShortcut
        Dim ShortcutName As String
        ShortcutName = My.Computer.FileSystem.GetDirectoryInfo(filepath).FullName.Replace(My.Computer.FileSystem.GetDirectoryInfo(filepath).FullName, Nothing)
        FinalShortcut = CType(wsShell.CreateShortcut(ShortcutDirectory & "\" & ShortcutName & ".lnk"), IWshRuntimeLibrary.IWshShortcut)
        With FinalShortcut
            .TargetPath = filepath
            ' In WSH, window style 1 opens the target in a normal window.
            .WindowStyle = 1
            .Description = Description
            .IconLocation = filepath & ", 0"
            .WorkingDirectory = filepath
            .Save()
        End With
    End Sub
    ''' <summary>
    ''' Clears the LoadScreen setting, then fades the form in by steps of 0.1 every 100 ms. That is
    ''' about a dozen passes, and the UI thread is blocked while they run.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            My.Settings.LoadScreen = Nothing
            Me.AllowTransparency = True
            ' With black as the transparency key, pure black pixels on the form are drawn
            ' see-through.
            Me.TransparencyKey = Color.Black
            Dim du As Double = 0
            While du <= 1.1
                Me.Opacity = du
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                du += 0.1
            End While
            ' Creates each working folder only if it is missing. HelpInstBox later writes the
            ' guide into C:\CmFiles and depends on that folder.
            If My.Computer.FileSystem.DirectoryExists("C:\CmMusic") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmMusic")
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\CmPictures") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmPictures")
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\CmFiles") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmFiles")
            End If
            ' Background mode returns at once, so the sound plays while the menu stays usable.
            My.Computer.Audio.Play(My.Resources.ClimacticSuspense, AudioPlayMode.Background)
            lsbox.Visible = True
            rsbox.Visible = True
        Catch ex As Exception

            ' Any failure above skips the remaining steps. For example, if a folder cannot be
            ' created, the sound is not started and the caption boxes are not shown.
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Grows the form 2 px per tick and stops the timer once the height reaches 140. Starting from
    ''' 100 px, that takes 20 ticks. MediaZneLoad's click starts it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            Me.Height = Me.Height + 2
            If Me.Height >= 140 Then
                Timer1.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fades out, minimises and shows LoadScreen only while the LoadScreen setting is Nothing;
    ''' otherwise it goes straight to the captions and CPlayer.
    ''' </summary>
    Private Sub DoorUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoorUnlock.Click

        Try
            If My.Settings.LoadScreen = Nothing Then
                Dim doubleVal As Integer = 90
                While doubleVal >= 10
                    Me.Opacity = doubleVal / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                    doubleVal -= 10
                End While
                Me.WindowState = FormWindowState.Minimized
                LoadScreen.Show()
            Else
            End If
            AccessCMdia.Image = My.Resources.Ph7
            ' In each caption pair, the first block sets rsbox from lsTextInp and the second sets
            ' lsbox from rstextInp. An empty input resets both boxes. For example, with lsTextInp
            ' "Hola" and rstextInp empty, the second block overwrites rsbox, and rsbox ends on the
            ' Spanish loading text.
            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            lsbox.Size = New Size(265, 38)
            rsbox.Size = New Size(258, 38)
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            ' Timer2 runs only while the SelectionsTiming box is checked, and this click stops it
            ' otherwise.
            If SelectionsTiming.CheckState = CheckState.Checked Then
                Timer2.Start()
            Else
                Timer2.Stop()
            End If
            lsbox.Size = New Size(265, 38)
            rsbox.Size = New Size(258, 38)
            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            lsbox.Size = New Size(265, 38)
            rsbox.Size = New Size(258, 38)
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If

            ' Brings the form back to full opacity after the fade-out left it at 0.1, so it shows
            ' normally when restored from minimised.
            Me.Opacity = 100
            CPlayer.Show()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' On hover both boxes show the options hint in their language, and lsbox is widened to its
    ''' full 265 px.
    ''' </summary>
    Private Sub lsbox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsbox.MouseHover
        Try
            lsbox.Text = "Click for Options"
            rsbox.Text = "Cliquear para Opciones"
            lsbox.Size = New Size(265, 38)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A click narrows rsbox to 142 px. Its hover widens it again to 258 px.
    ''' </summary>
    Private Sub rsbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rsbox.Click
        Try

            rsbox.Size = New Size(142, 38)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub rsbox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rsbox.MouseHover
        Try
            lsbox.Text = "Click for Options"
            rsbox.Text = "Cliquear para Opciones"
            rsbox.Size = New Size(258, 38)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows the entry caption on hover with the same input rule as the click. The button image is
    ''' Ph7 both here and on leave.
    ''' </summary>
    Private Sub DoorUnlock_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoorUnlock.MouseHover
        Try
            DoorUnlock.Image = My.Resources.Ph7
            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "Enter"
                rsbox.Text = "Entrar"
            End If
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "Enter"
                rsbox.Text = "Entrar"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Restores the resting captions. Custom text is used only when rstextInp is filled: with
    ''' rstextInp empty, both boxes return to the default words even if lsTextInp has text.
    ''' </summary>
    Private Sub DoorUnlock_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoorUnlock.MouseLeave
        Try
            DoorUnlock.Image = My.Resources.Ph7
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
                If lsTextInp.Text <> "" Then
                    rsbox.Text = lsTextInp.Text
                Else
                    rsbox.Text = "M   A   N   I   A"
                End If
            Else
                lsbox.Text = "C   O   L   L   A   G   E"
                rsbox.Text = "M   A   N   I   A"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' A click narrows lsbox to 185 px, and its hover widens it back to 265.
    ''' </summary>
    Private Sub lsbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsbox.Click
        Try
            lsbox.Size = New Size(185, 38)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drags the form while the left button is held. Moving the form by deltaPos shifts the client
    ''' coordinates, so subtracting deltaPos keeps mPrevPos at the grab point. For example, grabbing
    ''' at (10,10) and moving to (15,12) shifts the form by (5,2), and mPrevPos stays (10,10).
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try
            Dim deltaPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
                Me.Location = Me.Location + deltaPos
                mPrevPos = e.Location - deltaPos
            Else
                ' Without the button pressed, mPrevPos follows the cursor, so a drag anchors at
                ' the last position before the press.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Close raises FormClosing, which runs the fade-out and ends the program.
    ''' </summary>
    Private Sub RemoteClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteClose.Click
        Try
            My.Settings.LoadScreen = Nothing
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub punlock_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles punlock.MouseHover
        Try
            punlock.Dock = DockStyle.Top
            ' Chr(13) breaks the tooltip into two lines.
            ToolTip1.SetToolTip(punlock, "Collage Mania." & Chr(13) & "Collage Mania.")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same dragging rule as Panel1, sharing mPrevPos, so a drag works from either surface.
    ''' </summary>
    Private Sub Menu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim deltaPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
                Me.Location = Me.Location + deltaPos
                mPrevPos = e.Location - deltaPos
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    Private Sub ShowInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowInfo.Click
        Try
            ' On OK the chosen font is applied to both caption boxes, so the two languages always
            ' match. Cancel leaves them as they were.
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                rsbox.Font = FontDialog1.Font
                lsbox.Font = FontDialog1.Font
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Bound to MinimixeMenu's click; it only minimises this form.
    ''' </summary>
    Private Sub ViewExtPlayerContr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimixeMenu.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike DoorUnlock, this always fades out and shows LoadScreen, whatever the LoadScreen
    ''' setting holds.
    ''' </summary>
    Private Sub AccessCMdia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccessCMdia.Click
        Try
            Dim doubleVal As Integer = 90
            While doubleVal >= 10
                Me.Opacity = doubleVal / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                doubleVal -= 10
            End While
            Me.WindowState = FormWindowState.Minimized
            LoadScreen.Show()
            ' Disables DJWizard, the seven player-layout buttons and this button, and shows the
            ' lock image on it. Nothing in this file enables them again.
            DJWizard.Enabled = False
            oneplayer.Enabled = False
            twoplayers1.Enabled = False
            twoplayers2.Enabled = False
            eightplayers1.Enabled = False
            eightplayers2.Enabled = False
            eightplayers3.Enabled = False
            eightplayers4.Enabled = False
            AccessCMdia.Image = My.Resources.lock
            AccessCMdia.Enabled = False

            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            lsbox.Size = New Size(265, 38)
            rsbox.Size = New Size(258, 38)
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            ' Timer2 follows the SelectionsTiming box, as in DoorUnlock.
            If SelectionsTiming.CheckState = CheckState.Checked Then
                Timer2.Start()
            Else
                Timer2.Stop()
            End If
            AccessCMdia.Image = My.Resources.lock
            AccessCMdia.Enabled = False
            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            lsbox.Size = New Size(265, 38)
            rsbox.Size = New Size(258, 38)
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "L   O   A   D   I   N   G"
                rsbox.Text = "C   A   R   G   A   N   D   O"
            End If
            ' Full opacity again after the fade, before CPlayer is shown.
            Me.Opacity = 100
            CPlayer.Show()
            ' Called after Show, so CPlayer is already displayed when these settings are loaded.
            CPlayer.loadDifPlayersAndListsSizeSettings2()

        Catch ex As Exception
        End Try
    End Sub
    Private Sub oneplayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oneplayer.Click
        Try
            ' Opens the media centre as AccessCMdia does, which also locks the layout buttons, and
            ' then shows CPlayer's one-player view.
            AccessCMdia_Click(sender, e)
            ' The sender and e passed on are this menu button's event data, not a CPlayer
            ' control's.
            CPlayer.ViewReprod1.CheckState = CheckState.Checked
            CPlayer.PictureBox1_Click_6(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Bound to both twoplayers1 and twoplayers2, so either button opens the two-player view.
    ''' </summary>
    Private Sub twoplayers1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles twoplayers1.Click, twoplayers2.Click
        Try
            ' The same for two players: CPlayer's two-player view needs players 1 and 2 active.
            AccessCMdia_Click(sender, e)
            CPlayer.ViewReprod1.CheckState = CheckState.Checked
            CPlayer.ViewReprod2.CheckState = CheckState.Checked
            CPlayer.PictureBox2_Click_7(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub HelpInstBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpInstBox.Click, HelpLoad.Click
        Try
            ' The user guide is written out from the resources and opened, as F1 does in CPlayer.
            SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
            ' Process.Start on a .pdf opens it with the associated viewer. If the write failed
            ' silently, a missing file makes this call throw, and the Catch below absorbs it.
            System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes a resource to disk. The object must be a Byte array, because DirectCast throws for
    ''' any other type. That error is swallowed, so nothing is written. Passing False overwrites an
    ''' existing file on each call.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim Files() As Byte = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, Files, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same caption rule as DoorUnlock's hover, for the media-centre button.
    ''' </summary>
    Private Sub AccessCMdia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccessCMdia.MouseHover
        Try
            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "Enter"
                rsbox.Text = "Entrar"
            End If
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "Enter"
                rsbox.Text = "Entrar"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same restore rule as DoorUnlock's leave: custom captions only while rstextInp is filled.
    ''' </summary>
    Private Sub AccessCMdia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccessCMdia.MouseLeave
        Try
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
                If lsTextInp.Text <> "" Then
                    rsbox.Text = lsTextInp.Text
                Else
                    rsbox.Text = "M   A   N   I   A"
                End If
            Else
                lsbox.Text = "C   O   L   L   A   G   E"
                rsbox.Text = "M   A   N   I   A"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shrinks both caption boxes to 18 px wide and starts Timer1, which then grows the form to 140
    ''' px high.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaZneLoad.Click
        Try
            lsbox.Size = New Size(18, 38)
            rsbox.Size = New Size(18, 38)
            Timer1.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub MenClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The tooltip goes on DoorUnlock, with Chr(13) putting the English and Spanish words
            ' on separate lines.
            ToolTip1.SetToolTip(DoorUnlock, "Exit." & Chr(13) & "Salir.")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' With rstextInp filled, leaving lsbox restores only lsbox. With it empty, both boxes go back
    ''' to the resting words.
    ''' </summary>
    Private Sub lsbox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsbox.MouseLeave
        Try
            If rstextInp.Text <> "" Then
                lsbox.Text = rstextInp.Text
            Else
                lsbox.Text = "C   O   L   L   A   G   E"
                rsbox.Text = "M   A   N   I   A"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of lsbox's leave: lsTextInp restores only rsbox, and an empty input resets both
    ''' boxes.
    ''' </summary>
    Private Sub rsbox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rsbox.MouseLeave
        Try
            If lsTextInp.Text <> "" Then
                rsbox.Text = lsTextInp.Text
            Else
                lsbox.Text = "C   O   L   L   A   G   E"
                rsbox.Text = "M   A   N   I   A"
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
