' Switches the form into a single-player layout that shows only player 3 or only player 4, and
' sends synthetic left clicks at the current cursor position through the Win32 mouse_event call.
' Each click handler first checks its ViewReprod check box; when that box is unchecked, the
' handler only shows a bilingual warning. Otherwise it saves the chosen view name to
' My.Settings.ConfPlayView2 and sizes the chosen cmplayer from whichever picture-view box is
' checked. It then stacks the players at one point and the chord lists at another, and collapses
' every other PlayerGroup to zero size. When EducChk is checked, the DjPicbox panels are reset
' first and only the matching one stays visible.
Option Explicit On
Option Strict Off
Imports System
Imports Microsoft.VisualBasic
Imports System.ComponentModel.Design
Imports AxWMPLib
Imports System.Security.Permissions
Imports Microsoft.Win32

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Mouse"
    ''' <summary>
    ''' Flag values for the dwFlags argument of mouse_event, as the Win32 API defines them. Each
    ''' down flag needs its matching up flag to complete a button press.
    ''' </summary>
    Public Const MOUSEEVENTF_MIDDLEDOWN As Integer = &H20
    Public Const MOUSEEVENTF_MIDDLEUP As Integer = &H40
    Public Const MOUSEEVENTF_LEFTDOWN As Integer = &H2
    Public Const MOUSEEVENTF_LEFTUP As Integer = &H4
    ''' <summary>
    ''' With dx and dy at zero and no move flag in dwFlags, the pointer does not move, so each event
    ''' lands wherever the cursor already is. cButtons and dwExtraInfo are always passed as zero.
    ''' </summary>
    Declare Sub mouse_event Lib "user32" (ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal cButtons As Integer, ByVal dwExtraInfo As Integer)

    ''' <summary>
    ''' One left click (down and up) where the cursor stands.
    ''' </summary>
    Sub RightDown()
        ' Down is sent before up. Sending only the down flag would leave the system treating the
        ' left button as held.
        mouse_event(MOUSEEVENTF_LEFTDOWN, 0, 0, 0, 0)
        mouse_event(MOUSEEVENTF_LEFTUP, 0, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Two left clicks where the cursor stands.
    ''' </summary>
    Sub GenRigthDown()
        ' The two calls send down, up, down, up with no movement in between. Whether a target
        ' reads this as a double click depends on the system double-click time.
        RightDown()
        RightDown()
    End Sub
#End Region
#Region "Playerview 3"
    Sub playbview3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview3.Click
        ' The empty Catch drops any exception raised during layout. The layout can then stop
        ' partway, with some controls already moved or hidden.
        Try
            ' Acts only when player 3 is activated. Otherwise the Else branch shows the English
            ' and Spanish warning and changes nothing.
            If Me.ViewReprod3.CheckState = CheckState.Checked Then
                ' Once docked to Bottom, this list's position and width follow the parent's
                ' layout. Only the height from the later Size assignment still applies.
                Me.ChordsDJList3.Dock = DockStyle.Bottom
                If Me.EducChk.CheckState = CheckState.Checked Then
                    ' All eight panels get the same origin and size, so they overlap exactly and
                    ' Visible alone decides which one shows. Here only DjPicbox3 stays visible.
                    HideFrontPictures()
                    Me.DjPicbox1.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox2.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox3.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox4.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox5.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox6.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox7.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox8.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox1.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox2.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox3.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox4.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox5.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox6.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox7.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox8.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox1.Visible = False
                    Me.DjPicbox2.Visible = False
                    Me.DjPicbox3.Visible = True
                    Me.DjPicbox4.Visible = False
                    Me.DjPicbox5.Visible = False
                    Me.DjPicbox6.Visible = False
                    Me.DjPicbox7.Visible = False
                    Me.DjPicbox8.Visible = False
                End If
                ' The view name is saved before any sizing, so it persists even if a later step
                ' throws and the Catch swallows the exception.
                My.Settings.ConfPlayView2 = "ViewReproductor3" : My.Settings.Save()
                ' The first checked option in this order sets the player size: RandomPicView
                ' 217x191, EightPicview 434x365, OnePicView 872x605, otherwise 807x306. For
                ' example, with both EightPicview and OnePicView checked, EightPicview wins and
                ' the player becomes 434x365.
                If Me.RandomPicView.CheckState = CheckState.Checked Then
                    Me.cmplayer3.Size = New System.Drawing.Size(217, 191)
                ElseIf Me.EightPicview.CheckState = CheckState.Checked Then
                    Me.cmplayer3.Size = New System.Drawing.Size(434, 365)
                ElseIf Me.OnePicView.CheckState = CheckState.Checked Then
                    Me.cmplayer3.Size = New System.Drawing.Size(872, 605) 'cuadruplicate size
                Else
                    Me.cmplayer3.Size = New System.Drawing.Size(807, 306) 'Original Size
                End If

                ' The players share the origin (32, 59), so they overlap and Visible decides which
                ' one is seen. At the 807x306 size a player ends at y 365, 10 pixels above the
                ' chord lists.
                Me.cmplayer1.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer2.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer3.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer5.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer6.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer7.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer8.Location = New System.Drawing.Point(32, 59)

                ' cmplayer3 is the only player left visible.
                Me.cmplayer1.Visible = False
                Me.cmplayer2.Visible = False
                Me.cmplayer3.Visible = True
                Me.cmplayer4.Visible = False
                Me.cmplayer5.Visible = False
                Me.cmplayer6.Visible = False
                Me.cmplayer7.Visible = False
                Me.cmplayer8.Visible = False

                Me.ChordsDJList1.Visible = False
                Me.ChordsDJList2.Visible = False
                Me.ChordsDJList3.Visible = True
                Me.ChordsDJList4.Visible = False
                Me.ChordsDJList5.Visible = False
                Me.ChordsDJList6.Visible = False
                Me.ChordsDJList7.Visible = False
                Me.ChordsDJList8.Visible = False


                ' Undocked lists sit at (32, 375). With a height of 236 they end at y 611.
                Me.ChordsDJList1.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList2.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList3.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList4.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList5.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList6.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList7.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList8.Location = New System.Drawing.Point(32, 375)

                Me.ChordsDJList1.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList2.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList3.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList4.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList5.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList6.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList7.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList8.Size = New System.Drawing.Size(807, 236)
                ' The outer If has already required ViewReprod3 to be checked, so this always
                ' takes the first arm and places PlayerGroup3 at (326, 155).
                If Me.ViewReprod3.CheckState = CheckState.Checked Then
                    Me.PlayerGroup3.Size = New System.Drawing.Size(217, 195)
                    Me.PlayerGroup3.Location = New System.Drawing.Point(326, 155)
                Else : Me.PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                End If
                ' The other PlayerGroups are collapsed to 0x0, which hides their contents without
                ' touching Visible. PlayerGroup3 keeps 217x195.
                Me.PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup3.Size = New System.Drawing.Size(217, 195)
                Me.PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup8.Size = New System.Drawing.Size(0, 0)

                ' Hides the other chord lists again after resizing. ChordsDJList3 keeps the
                ' visibility it was given earlier.
                Me.ChordsDJList1.Visible = False
                Me.ChordsDJList2.Visible = False
                Me.ChordsDJList4.Visible = False
                Me.ChordsDJList5.Visible = False
                Me.ChordsDJList6.Visible = False
                Me.ChordsDJList7.Visible = False
                Me.ChordsDJList8.Visible = False
            Else : MsgBox("Activate Player 3." & vbCr & "Activar el Reproductor 3.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch : End Try
    End Sub
#End Region
#Region "Playerview 4"
    ''' <summary>
    ''' Runs the same sequence as the player 3 handler but keeps player 4's controls. A layout
    ''' number changed in only one handler leaves the two views laid out differently.
    ''' </summary>
    Sub playbview4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview4.Click
        Try
            ' Acts only when player 4 is activated. Otherwise it shows the bilingual warning and
            ' leaves the layout as it was.
            If Me.ViewReprod4.CheckState = CheckState.Checked Then
                Me.ChordsDJList4.Dock = DockStyle.Bottom
                ' When EducChk is checked, all DjPicbox panels are stacked at (0, 25) with size
                ' 874x340, and only DjPicbox4 stays visible.
                If Me.EducChk.CheckState = CheckState.Checked Then
                    HideFrontPictures()
                    Me.DjPicbox1.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox2.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox3.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox4.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox5.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox6.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox7.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox8.Location = New System.Drawing.Point(0, 25)
                    Me.DjPicbox1.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox2.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox3.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox4.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox5.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox6.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox7.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox8.Size = New System.Drawing.Size(874, 340)
                    Me.DjPicbox4.Visible = True
                    Me.DjPicbox1.Visible = False
                    Me.DjPicbox2.Visible = False
                    Me.DjPicbox3.Visible = False
                    Me.DjPicbox5.Visible = False
                    Me.DjPicbox6.Visible = False
                    Me.DjPicbox7.Visible = False
                    Me.DjPicbox8.Visible = False
                End If
                ' Writes over any value the player 3 handler stored, so the setting holds only the
                ' most recently chosen view. It is saved before sizing so that a swallowed
                ' exception later does not lose it.
                My.Settings.ConfPlayView2 = "ViewReproductor4" : My.Settings.Save()
                ' The size precedence matches player 3: RandomPicView, then EightPicview, then
                ' OnePicView, then the 807x306 default.
                If Me.RandomPicView.CheckState = CheckState.Checked Then
                    Me.cmplayer4.Size = New System.Drawing.Size(217, 191)
                ElseIf Me.EightPicview.CheckState = CheckState.Checked Then
                    Me.cmplayer4.Size = New System.Drawing.Size(434, 365)
                ElseIf Me.OnePicView.CheckState = CheckState.Checked Then
                    Me.cmplayer4.Size = New System.Drawing.Size(872, 605) 'cuadruplicate size
                Else
                    Me.cmplayer4.Size = New System.Drawing.Size(807, 306) 'Original Size
                End If

                ' All eight players, cmplayer4 included, move to (32, 59) and overlap.
                Me.cmplayer1.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer2.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer3.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer4.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer5.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer6.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer7.Location = New System.Drawing.Point(32, 59)
                Me.cmplayer8.Location = New System.Drawing.Point(32, 59)

                ' cmplayer4 is the only player left visible.
                Me.cmplayer1.Visible = False
                Me.cmplayer2.Visible = False
                Me.cmplayer3.Visible = False
                Me.cmplayer4.Visible = True
                Me.cmplayer5.Visible = False
                Me.cmplayer6.Visible = False
                Me.cmplayer7.Visible = False
                Me.cmplayer8.Visible = False

                Me.ChordsDJList1.Visible = False
                Me.ChordsDJList2.Visible = False
                Me.ChordsDJList3.Visible = False
                Me.ChordsDJList4.Visible = True
                Me.ChordsDJList5.Visible = False
                Me.ChordsDJList6.Visible = False
                Me.ChordsDJList7.Visible = False
                Me.ChordsDJList8.Visible = False

                ' The lists share (32, 375) and 807x236. ChordsDJList4 is docked to Bottom, so
                ' only its height takes effect.
                Me.ChordsDJList1.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList2.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList3.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList4.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList5.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList6.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList7.Location = New System.Drawing.Point(32, 375)
                Me.ChordsDJList8.Location = New System.Drawing.Point(32, 375)

                Me.ChordsDJList1.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList2.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList3.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList4.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList5.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList6.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList7.Size = New System.Drawing.Size(807, 236)
                Me.ChordsDJList8.Size = New System.Drawing.Size(807, 236)

                ' ViewReprod4 is already known to be checked here, so PlayerGroup4 always goes to
                ' (326, 155) at 217x195.
                If Me.ViewReprod4.CheckState = CheckState.Checked Then
                    Me.PlayerGroup4.Size = New System.Drawing.Size(217, 195)
                    Me.PlayerGroup4.Location = New System.Drawing.Point(326, 155)
                Else : Me.PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                End If
                ' The remaining groups are collapsed to 0x0, and PlayerGroup4 is set again to the
                ' same 217x195.
                Me.PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup4.Size = New System.Drawing.Size(217, 195)
                Me.PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                Me.PlayerGroup8.Size = New System.Drawing.Size(0, 0)

                ' Hides the other chord lists once more and leaves ChordsDJList4 visible.
                Me.ChordsDJList1.Visible = False
                Me.ChordsDJList2.Visible = False
                Me.ChordsDJList3.Visible = False
                Me.ChordsDJList5.Visible = False
                Me.ChordsDJList6.Visible = False
                Me.ChordsDJList7.Visible = False
                Me.ChordsDJList8.Visible = False
            Else : MsgBox("Activate Player 4." & vbCr & "Activar el Reproductor 4.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch : End Try
    End Sub
#End Region
End Class
