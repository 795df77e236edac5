' Event handlers on the player form that lay out its controls, reset its options and manage the
' saved sound selections. Most of the state lives in My.Settings: the PlnamSf values fill the name
' panel, and the soundsel values are set when a file is picked and cleared in four blocks of 13.
' Those values persist only where a handler calls My.Settings.Save. SoundAssignListBox collects
' each file chosen through listboxbtnA, and SaveFileDialog18_FileOk writes that list out. Option
' Compare Text makes the file's string comparisons, such as the <> "" checks, ignore case.
Option Compare Text
Imports System.Math
Imports System.IO
Imports System.Convert
Imports System.Timers
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.Resources
Imports System.Runtime.InteropServices.Marshal
Imports VB = Microsoft.VisualBasic
Imports AxWMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once the form has closed. It closes Screener and collage only if they are visible. Any
    ''' exception, for example from a window that is already disposed, is caught and dropped, so the
    ''' remaining steps are skipped without notice.
    ''' </summary>
    Sub CPlayer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' LoadScreen is cleared only in memory here, because this handler makes no
            ' My.Settings.Save call.
            My.Settings.LoadScreen = Nothing
            If Screener.Visible = True Then
                Screener.Close()
            End If
            If collage.Visible = True Then
                collage.Close()
            End If
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Puts every icon in the top row back at a fixed absolute x, all at y = 4, so the order of the
    ''' assignments does not matter. The step between icons is about 24 to 30 pixels; for example,
    ''' playbview1 to playbview8 run from x = 358 to x = 555.
    ''' </summary>
    Sub PictureBox1_Click_8(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopIconMoving.Click
        Try
            PicContrlsIcon.Location = New Point(4, 4)
            ViewAllFrontPictures.Location = New Point(28, 4)
            PicWebPanel.Location = New Point(52, 4)
            OpenMixingIcon.Location = New Point(182, 4)
            Functions.Location = New Point(131, 4)
            tracksInf.Location = New Point(158, 4)
            SongFunctionAccessMnu.Location = New Point(208, 4)
            oneplayerview.Location = New Point(283, 4)
            twoplayerview.Location = New Point(307, 4)
            eightplayerview.Location = New Point(331, 4)
            playbview1.Location = New Point(358, 4)
            playbview2.Location = New Point(386, 4)
            playbview3.Location = New Point(412, 4)
            playbview4.Location = New Point(442, 4)
            playbview5.Location = New Point(469, 4)
            playbview6.Location = New Point(498, 4)
            playbview7.Location = New Point(527, 4)
            playbview8.Location = New Point(555, 4)
            AccessLocationSrc.Location = New Point(632, 4)
            LoadAllWebPages.Location = New Point(658, 4)
            MovingIcons.Location = New Point(686, 4)
            StopIconMoving.Location = New Point(712, 4)
            PlayNamePanelAccess.Location = New Point(800, 4)
            ViewPlayNamesPnl.Location = New Point(823, 4)
            CloseCollageM.Location = New Point(849, 4)
            ' The timer is stopped only after all the moves succeed. If an earlier assignment
            ' throws, the catch skips this line and Timer367 keeps running.
            Timer367.Stop()
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Shows the name panel as an 868 x 603 area starting at y = 25, just below the icon row at y =
    ''' 4. It then copies each of the 26 PlnamSf settings into the AssignName text box with the same
    ''' number.
    ''' </summary>
    Sub PictureBox2_Click_10(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewPlayNamesPnl.Click
        Try
            PlayYourNAssigSndsPanel.Size = New Size(868, 603)
            PlayYourNAssigSndsPanel.Location = New Point(0, 25)
            PlayYourNAssigSndsPanel.Visible = True
            ' An empty setting leaves the box's current text as it is. Visual Basic string
            ' comparison treats Nothing as equal to "", so a setting that is Nothing is skipped
            ' too instead of throwing.
            If My.Settings.PlnamSf1 <> "" Then AssignName1.Text = My.Settings.PlnamSf1
            If My.Settings.PlnamSf2 <> "" Then AssignName2.Text = My.Settings.PlnamSf2
            If My.Settings.PlnamSf3 <> "" Then AssignName3.Text = My.Settings.PlnamSf3
            If My.Settings.PlnamSf4 <> "" Then AssignName4.Text = My.Settings.PlnamSf4
            If My.Settings.PlnamSf5 <> "" Then AssignName5.Text = My.Settings.PlnamSf5
            If My.Settings.PlnamSf6 <> "" Then AssignName6.Text = My.Settings.PlnamSf6
            If My.Settings.PlnamSf7 <> "" Then AssignName7.Text = My.Settings.PlnamSf7
            If My.Settings.PlnamSf8 <> "" Then AssignName8.Text = My.Settings.PlnamSf8
            If My.Settings.PlnamSf9 <> "" Then AssignName9.Text = My.Settings.PlnamSf9
            If My.Settings.PlnamSf10 <> "" Then AssignName10.Text = My.Settings.PlnamSf10
            If My.Settings.PlnamSf11 <> "" Then AssignName11.Text = My.Settings.PlnamSf11
            If My.Settings.PlnamSf12 <> "" Then AssignName12.Text = My.Settings.PlnamSf12
            If My.Settings.PlnamSf13 <> "" Then AssignName13.Text = My.Settings.PlnamSf13
            If My.Settings.PlnamSf14 <> "" Then AssignName14.Text = My.Settings.PlnamSf14
            If My.Settings.PlnamSf15 <> "" Then AssignName15.Text = My.Settings.PlnamSf15
            If My.Settings.PlnamSf16 <> "" Then AssignName16.Text = My.Settings.PlnamSf16
            If My.Settings.PlnamSf17 <> "" Then AssignName17.Text = My.Settings.PlnamSf17
            If My.Settings.PlnamSf18 <> "" Then AssignName18.Text = My.Settings.PlnamSf18
            If My.Settings.PlnamSf19 <> "" Then AssignName19.Text = My.Settings.PlnamSf19
            If My.Settings.PlnamSf20 <> "" Then AssignName20.Text = My.Settings.PlnamSf20
            If My.Settings.PlnamSf21 <> "" Then AssignName21.Text = My.Settings.PlnamSf21
            If My.Settings.PlnamSf22 <> "" Then AssignName22.Text = My.Settings.PlnamSf22
            If My.Settings.PlnamSf23 <> "" Then AssignName23.Text = My.Settings.PlnamSf23
            If My.Settings.PlnamSf24 <> "" Then AssignName24.Text = My.Settings.PlnamSf24
            If My.Settings.PlnamSf25 <> "" Then AssignName25.Text = My.Settings.PlnamSf25
            If My.Settings.PlnamSf26 <> "" Then AssignName26.Text = My.Settings.PlnamSf26
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' This handler and the four after it each hide only the control that was clicked. None of the
    ''' five shows it again.
    ''' </summary>
    Sub PicturesMainSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicturesMainSel.Click
        PicturesMainSel.Visible = False
    End Sub


    Sub ConfigMainSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigMainSel.Click
        ConfigMainSel.Visible = False
    End Sub


    Sub PlayersMainSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayersMainSel.Click
        PlayersMainSel.Visible = False
    End Sub


    Sub MiscMainSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiscMainSel.Click
        MiscMainSel.Visible = False
    End Sub


    Sub HelpMainSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpMainSel.Click
        HelpMainSel.Visible = False
    End Sub


    ''' <summary>
    ''' Arranges the eight players in a 4 x 2 grid. The columns sit at x = 0, 217, 434 and 651,
    ''' which are multiples of the 217-pixel width. The top row spans y = 25 to 330. The bottom row
    ''' starts at y = 329 and is 300 tall, so it ends at y = 629.
    ''' </summary>
    Sub PictureBox6_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Try
            Me.cmplayer1.Size = New Size(217, 305)
            cmplayer2.Size = New Size(217, 305)
            cmplayer3.Size = New Size(217, 305)
            cmplayer4.Size = New Size(217, 305)

            cmplayer5.Size = New Size(217, 300)
            cmplayer6.Size = New Size(217, 300)
            cmplayer7.Size = New Size(217, 300)
            cmplayer8.Size = New Size(217, 300)

            Me.cmplayer1.Location = New Point(0, 25)
            cmplayer2.Location = New Point(217, 25)
            cmplayer3.Location = New Point(434, 25)
            cmplayer4.Location = New Point(651, 25)

            cmplayer5.Location = New Point(0, 329)
            cmplayer6.Location = New Point(217, 329)
            cmplayer7.Location = New Point(434, 329)
            cmplayer8.Location = New Point(651, 329)

            ' The players are made visible only after they are sized and placed, so each one
            ' appears already in its grid position.
            Me.cmplayer1.Visible = True
            Me.cmplayer2.Visible = True
            Me.cmplayer3.Visible = True
            Me.cmplayer4.Visible = True
            Me.cmplayer5.Visible = True
            Me.cmplayer6.Visible = True
            Me.cmplayer7.Visible = True
            Me.cmplayer8.Visible = True
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Resizes PlayerGroupN only when ViewReprodN is checked. Unchecked groups keep their current
    ''' size, and no group's location changes.
    ''' </summary>
    Sub cmplyersson_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmplyersson.Click
        Try
            If Me.ViewReprod1.CheckState = CheckState.Checked Then PlayerGroup1.Size = New Size(217, 195)
            If Me.ViewReprod2.CheckState = CheckState.Checked Then PlayerGroup2.Size = New Size(217, 195)
            If Me.ViewReprod3.CheckState = CheckState.Checked Then PlayerGroup3.Size = New Size(217, 195)
            If Me.ViewReprod4.CheckState = CheckState.Checked Then PlayerGroup4.Size = New Size(217, 195)
            If Me.ViewReprod5.CheckState = CheckState.Checked Then PlayerGroup5.Size = New Size(217, 195)
            If Me.ViewReprod6.CheckState = CheckState.Checked Then PlayerGroup6.Size = New Size(217, 195)
            If Me.ViewReprod7.CheckState = CheckState.Checked Then PlayerGroup7.Size = New Size(217, 195)
            If Me.ViewReprod8.CheckState = CheckState.Checked Then PlayerGroup8.Size = New Size(217, 195)
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Setting CheckState raises the check boxes' CheckStateChanged and CheckedChanged events
    ''' whenever the state actually changes. Any handlers wired to those events run here, in order,
    ''' before this method returns.
    ''' </summary>
    Sub FunctionsResetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FunctionsResetBtn.Click
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Same pattern as the functions reset. Each change from checked to unchecked raises that
    ''' control's change events.
    ''' </summary>
    Sub PlayingResetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayingResetBtn.Click
        Try
            AutomaticDJ.CheckState = CheckState.Unchecked
            randomItems.CheckState = CheckState.Unchecked
            randomplayers.CheckState = CheckState.Unchecked
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Title and Filter are set again on every click because the Cancel branch calls Reset, which
    ''' returns the dialog's properties to their defaults.
    ''' </summary>
    Sub Button212_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxbtnA.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                ' The chosen path is saved to soundsel1 right away, so it persists even if a later
                ' step throws.
                My.Settings.soundsel1 = OpenFileDialog1.FileName
                My.Settings.Save()
                SelectionsCollageChk.CheckState = System.Windows.Forms.CheckState.Unchecked
                Me.ListBoxA.Items.Add(OpenFileDialog1.FileName)
                ' Selects the item just added. With three items, for example, Count - 1 is 2, the
                ' last index. The change raises SelectedIndexChanged on ListBoxA.
                Me.ListBoxA.SelectedIndex = Me.ListBoxA.Items.Count - 1
                ' Each confirmed pick is appended here as well, so SoundAssignListBox builds up
                ' every path chosen this session, duplicates included. SaveFileDialog18_FileOk
                ' writes out that list.
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Only shows the dialog and ignores its result. Writing happens in SaveFileDialog18_FileOk,
    ''' which fires only when the user confirms a file name.
    ''' </summary>
    Sub PictureBox7_Click_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveSndsPlaylist.Click
        Try
            SaveFileDialog18.ShowDialog()
        Catch
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' Writes one line per item of SoundAssignListBox, in list order, using each item's ToString.
    ''' This StreamWriter constructor overwrites an existing file, and an empty list produces an
    ''' empty file.
    ''' </summary>
    Sub SaveFileDialog18_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog18.FileOk
        Try
            ' Using closes the file before the catch block shows its message, so a failed write
            ' does not leave the file open.
            Using swA2 As New System.IO.StreamWriter(SaveFileDialog18.FileName)
                Dim inta1 As Integer
                For inta1 = 0 To SoundAssignListBox.Items.Count - 1
                    swA2.WriteLine(SoundAssignListBox.Items(inta1))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            ' e.Cancel is never set, so the dialog closes even when the write fails; the user sees
            ' only this message box.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
            Exit Try
        End Try
    End Sub


    ''' <summary>
    ''' First of four reset handlers. They cover soundsel1–13 with ListBoxA–M, soundsel14–26 with
    ''' ListBoxN–Z, soundsel27–39 with ListBoxA2–M2, and soundsel40–52 with ListBoxN2–Z2. None of
    ''' the four has a Try block, so an exception from Save or Clear reaches the caller. None of
    ''' them touches SoundAssignListBox.
    ''' </summary>
    Sub Button53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundsResetAM.Click
        My.Settings.soundsel1 = ""
        My.Settings.soundsel2 = ""
        My.Settings.soundsel3 = ""
        My.Settings.soundsel4 = ""
        My.Settings.soundsel5 = ""
        My.Settings.soundsel6 = ""
        My.Settings.soundsel7 = ""
        My.Settings.soundsel8 = ""
        My.Settings.soundsel9 = ""
        My.Settings.soundsel10 = ""
        My.Settings.soundsel11 = ""
        My.Settings.soundsel12 = ""
        My.Settings.soundsel13 = ""
        ' Clearing a list box also clears its selection. That raises SelectedIndexChanged for any
        ' box that had a selected item.
        ListBoxA.Items.Clear()
        ListBoxB.Items.Clear()
        ListBoxC.Items.Clear()
        ListBoxD.Items.Clear()
        ListBoxE.Items.Clear()
        ListBoxF.Items.Clear()
        ListBoxG.Items.Clear()
        ListBoxH.Items.Clear()
        ListBoxI.Items.Clear()
        ListBoxJ.Items.Clear()
        ListBoxK.Items.Clear()
        ListBoxL.Items.Clear()
        ListBoxM.Items.Clear()
        My.Settings.Save()
        MsgBox("Reseted" & vbCr & "Reseteado", MsgBoxStyle.Information, "Pelnelia")
    End Sub


    ''' <summary>
    ''' Resets soundsel14–26 and ListBoxN–Z with the same steps as the A–M handler.
    ''' </summary>
    Sub Button52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundsResetNZ.Click
        My.Settings.soundsel14 = ""
        My.Settings.soundsel15 = ""
        My.Settings.soundsel16 = ""
        My.Settings.soundsel17 = ""
        My.Settings.soundsel18 = ""
        My.Settings.soundsel19 = ""
        My.Settings.soundsel20 = ""
        My.Settings.soundsel21 = ""
        My.Settings.soundsel22 = ""
        My.Settings.soundsel23 = ""
        My.Settings.soundsel24 = ""
        My.Settings.soundsel25 = ""
        My.Settings.soundsel26 = ""
        ListBoxN.Items.Clear()
        ListBoxO.Items.Clear()
        ListBoxP.Items.Clear()
        ListBoxQ.Items.Clear()
        ListBoxR.Items.Clear()
        ListBoxS.Items.Clear()
        ListBoxT.Items.Clear()
        ListBoxU.Items.Clear()
        ListBoxV.Items.Clear()
        ListBoxW.Items.Clear()
        ListBoxX.Items.Clear()
        ListBoxY.Items.Clear()
        ListBoxZ.Items.Clear()
        My.Settings.Save()
        MsgBox("Reseted" & vbCr & "Reseteado", MsgBoxStyle.Information, "Pelnelia")
    End Sub


    ''' <summary>
    ''' Resets soundsel27–39 and ListBoxA2–M2 with the same steps as the A–M handler.
    ''' </summary>
    Sub Button161_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundsResetAM2.Click
        My.Settings.soundsel27 = ""
        My.Settings.soundsel28 = ""
        My.Settings.soundsel29 = ""
        My.Settings.soundsel30 = ""
        My.Settings.soundsel31 = ""
        My.Settings.soundsel32 = ""
        My.Settings.soundsel33 = ""
        My.Settings.soundsel34 = ""
        My.Settings.soundsel35 = ""
        My.Settings.soundsel36 = ""
        My.Settings.soundsel37 = ""
        My.Settings.soundsel38 = ""
        My.Settings.soundsel39 = ""
        ListBoxA2.Items.Clear()
        ListBoxB2.Items.Clear()
        ListBoxC2.Items.Clear()
        ListBoxD2.Items.Clear()
        ListBoxE2.Items.Clear()
        ListBoxF2.Items.Clear()
        ListBoxG2.Items.Clear()
        ListBoxH2.Items.Clear()
        ListBoxI2.Items.Clear()
        ListBoxJ2.Items.Clear()
        ListBoxK2.Items.Clear()
        ListBoxL2.Items.Clear()
        ListBoxM2.Items.Clear()
        My.Settings.Save()
        MsgBox("Reseted" & vbCr & "Reseteado", MsgBoxStyle.Information, "Pelnelia")
    End Sub


    ''' <summary>
    ''' Resets soundsel40–52 and ListBoxN2–Z2.
    ''' </summary>
    Sub Button125_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundsResetNZ2.Click
        My.Settings.soundsel40 = ""
        My.Settings.soundsel41 = ""
        My.Settings.soundsel42 = ""
        My.Settings.soundsel43 = ""
        My.Settings.soundsel44 = ""
        My.Settings.soundsel45 = ""
        My.Settings.soundsel46 = ""
        My.Settings.soundsel47 = ""
        My.Settings.soundsel48 = ""
        My.Settings.soundsel49 = ""
        My.Settings.soundsel50 = ""
        My.Settings.soundsel51 = ""
        My.Settings.soundsel52 = ""
        ' Here Save runs before the list boxes are cleared, which is the reverse of the other
        ' three handlers. The saved values are the same either way because the list boxes are not
        ' stored in My.Settings.
        My.Settings.Save()
        ListBoxN2.Items.Clear()
        ListBoxO2.Items.Clear()
        ListBoxP2.Items.Clear()
        ListBoxQ2.Items.Clear()
        ListBoxR2.Items.Clear()
        ListBoxS2.Items.Clear()
        ListBoxT2.Items.Clear()
        ListBoxU2.Items.Clear()
        ListBoxV2.Items.Clear()
        ListBoxW2.Items.Clear()
        ListBoxX2.Items.Clear()
        ListBoxY2.Items.Clear()
        ListBoxZ2.Items.Clear()
        MsgBox("Reseted" & vbCr & "Reseteado", MsgBoxStyle.Information, "Pelnelia")
    End Sub

End Class
