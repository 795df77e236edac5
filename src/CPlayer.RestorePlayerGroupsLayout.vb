' Restores the player window's saved layout and caption look from My.Settings when called by other
' parts of the form. SetPlayerGroups sizes or collapses the eight player groups, shows a fixed set
' of controls, stacks groups 2 to 8 at one point and copies each cmplayer position into its
' playerW and playerH boxes. loadDifPlayersAndListsSizeSettings2 resets the window size and then
' picks one of two layout routines. SetTextsLocationsAndSettings copies saved colours, fonts and
' texts onto the eight captions and their input boxes. Each method has an empty Catch, so an
' exception stops that method silently and leaves only its earlier steps applied. Option Compare
' Text makes every string test here case-insensitive, so "active" or "ACTIVE" in a setting matches
' "Active".
Option Compare Text
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A group gets its visible size 217 by 38 only when its ViewRPlayer setting equals "Active"
    ''' and its ViewReprod box is checked. Both other cases shrink it to 0 by 0, which collapses it
    ''' without changing Visible. For example, ViewRPlayer3 = "active" with ViewReprod3 unchecked
    ''' gives PlayerGroup3 a size of 0 by 0.
    ''' </summary>
    Public Sub SetPlayerGroups()
        Try

            ' VB string equality treats a Nothing setting as an empty string, so an unset setting
            ' fails this test and collapses its group rather than throwing.
            If My.Settings.ViewRPlayer1 = "Active" Then
                If Me.ViewReprod1.CheckState = CheckState.Checked Then

                    ' All eight groups share this same open size.
                    PlayerGroup1.Size = New Size(217, 38)
                Else

                    PlayerGroup1.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup1.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer2 = "Active" Then
                If Me.ViewReprod2.CheckState = CheckState.Checked Then

                    PlayerGroup2.Size = New Size(217, 38)
                Else

                    PlayerGroup2.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup2.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer3 = "Active" Then
                If Me.ViewReprod3.CheckState = CheckState.Checked Then

                    PlayerGroup3.Size = New Size(217, 38)
                Else

                    PlayerGroup3.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup3.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer4 = "Active" Then
                If Me.ViewReprod4.CheckState = CheckState.Checked Then

                    PlayerGroup4.Size = New Size(217, 38)
                Else

                    PlayerGroup4.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup4.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer5 = "Active" Then
                If Me.ViewReprod5.CheckState = CheckState.Checked Then

                    PlayerGroup5.Size = New Size(217, 38)
                Else

                    PlayerGroup5.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup5.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer6 = "Active" Then
                If Me.ViewReprod6.CheckState = CheckState.Checked Then

                    PlayerGroup6.Size = New Size(217, 38)
                Else

                    PlayerGroup6.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup6.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer7 = "Active" Then
                If Me.ViewReprod7.CheckState = CheckState.Checked Then

                    PlayerGroup7.Size = New Size(217, 38)
                Else

                    PlayerGroup7.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup7.Size = New Size(0, 0)

            End If
            If My.Settings.ViewRPlayer8 = "Active" Then
                If Me.ViewReprod8.CheckState = CheckState.Checked Then

                    PlayerGroup8.Size = New Size(217, 38)
                Else

                    PlayerGroup8.Size = New Size(0, 0)

                End If
            Else

                PlayerGroup8.Size = New Size(0, 0)

            End If
            ' Show sets Visible to True. CreatePic11 is shown and then hidden on the next line, so
            ' it always ends hidden. Moving the Visible = False line above its Show would leave it
            ' visible.
            CreatePic4.Show()
            CreatePic1.Show()
            CreatePic2.Show()
            CreatePic3.Show()
            CreatePic12.Show()
            CreatePic5.Show()
            CreateText16.Show()
            CreatePic16.Show()
            CreatePic15.Show()
            CreatePic14.Show()
            CreatePic13.Show()
            CreatePic9.Show()
            CreatePic11.Show()
            CreatePic11.Visible = False
            PLAYLISTCOLOR.Show()
            CreatePic17.Show()
            CreatePic6.Show()
            CreatePic7.Show()
            CreatePic8.Show()

            ' Only groups 2 to 8 are moved, and all of them go to the same point (326, 155), so
            ' they overlap there. PlayerGroup1 keeps its current location. Each playerWn box gets
            ' cmplayern's X and each playerHn box gets its Y, converted implicitly to text, so an
            ' X of 40 shows as "40".
            playerW1.Text = cmplayer1.Location.X
            playerH1.Text = cmplayer1.Location.Y
            PlayerGroup2.Location = New Point(326, 155)
            playerW2.Text = cmplayer2.Location.X
            playerH2.Text = cmplayer2.Location.Y
            PlayerGroup3.Location = New Point(326, 155)
            playerW3.Text = cmplayer3.Location.X
            playerH3.Text = cmplayer3.Location.Y
            PlayerGroup4.Location = New Point(326, 155)
            playerW4.Text = cmplayer4.Location.X
            playerH4.Text = cmplayer4.Location.Y
            PlayerGroup5.Location = New Point(326, 155)
            playerW5.Text = cmplayer5.Location.X
            playerH5.Text = cmplayer5.Location.Y
            PlayerGroup6.Location = New Point(326, 155)
            playerW6.Text = cmplayer6.Location.X
            playerH6.Text = cmplayer6.Location.Y
            PlayerGroup7.Location = New Point(326, 155)
            playerW7.Text = cmplayer7.Location.X
            playerH7.Text = cmplayer7.Location.Y
            PlayerGroup8.Location = New Point(326, 155)
            playerW8.Text = cmplayer8.Location.X
            playerH8.Text = cmplayer8.Location.Y

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Gives the window back its normal size and lays the players and their lists out again in the
    ''' saved view: the two-pane view when ConfPlayView2 holds "Active", the grid otherwise. Only
    ''' players whose ViewReprod box is checked are placed.
    ''' </summary>
    Public Sub loadDifPlayersAndListsSizeSettings2()
        ' The empty Catch means a failure inside either layout routine leaves the window at
        ' whatever size and layout it had reached.
        Try
            ' The fixed size is set before the layout routine runs, so that routine works on an
            ' 874 by 656 window.
            Me.Size = New System.Drawing.Size(874, 656)
            ' The comparison is case-insensitive, and any other value, including an unset one,
            ' falls through to arranger.
            If My.Settings.ConfPlayView2 = "Active" Then
                twoplayerreprod()
            Else
                arranger()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Applies the saved caption colours, fonts and texts to MovingText1 to 8. Setting n always
    ''' goes to label n. No location is changed here.
    ''' </summary>
    Public Sub SetTextsLocationsAndSettings()
        ' Comparing a Color with Nothing compares it with the default Color, which is Color.Empty.
        ' An unset colour setting therefore leaves the label's current ForeColor in place.
        Try

            If My.Settings.BtextColor1 = Nothing Then

            Else
                MovingText1.ForeColor = My.Settings.BtextColor1

            End If

            If My.Settings.BtextColor2 = Nothing Then

            Else
                MovingText2.ForeColor = My.Settings.BtextColor2
            End If
            If My.Settings.BtextColor3 = Nothing Then

            Else
                MovingText3.ForeColor = My.Settings.BtextColor3

            End If

            If My.Settings.BtextColor4 = Nothing Then

            Else
                MovingText4.ForeColor = My.Settings.BtextColor4

            End If

            If My.Settings.BtextColor5 = Nothing Then

            Else
                MovingText5.ForeColor = My.Settings.BtextColor5

            End If

            If My.Settings.BtextColor6 = Nothing Then

            Else
                MovingText6.ForeColor = My.Settings.BtextColor6

            End If

            If My.Settings.BtextColor7 = Nothing Then

            Else
                MovingText7.ForeColor = My.Settings.BtextColor7

            End If

            If My.Settings.BtextColor8 = Nothing Then

            Else
                MovingText8.ForeColor = My.Settings.BtextColor8

            End If

            '------
            If My.Settings.BtextBkColor1 = Nothing Then

            Else
                MovingText1.BackColor = My.Settings.BtextBkColor1

            End If

            If My.Settings.BtextBkColor2 = Nothing Then

            Else
                MovingText2.BackColor = My.Settings.BtextBkColor2
            End If
            If My.Settings.BtextBkColor3 = Nothing Then

            Else
                MovingText3.BackColor = My.Settings.BtextBkColor3

            End If

            If My.Settings.BtextBkColor4 = Nothing Then

            Else
                MovingText4.BackColor = My.Settings.BtextBkColor4

            End If

            If My.Settings.BtextBkColor5 = Nothing Then

            Else
                MovingText5.BackColor = My.Settings.BtextBkColor5

            End If

            If My.Settings.BtextBkColor6 = Nothing Then

            Else
                MovingText6.BackColor = My.Settings.BtextBkColor6

            End If

            If My.Settings.BtextBkColor7 = Nothing Then

            Else
                MovingText7.BackColor = My.Settings.BtextBkColor7

            End If

            If My.Settings.BtextBkColor8 = Nothing Then

            Else
                MovingText8.BackColor = My.Settings.BtextBkColor8

            End If

            'FONTS
            If My.Settings.BTextFont1 Is Nothing Then

            Else
                MovingText1.Font = My.Settings.BTextFont1

            End If

            If My.Settings.BTextFont2 Is Nothing Then

            Else
                MovingText2.Font = My.Settings.BTextFont2

            End If

            If My.Settings.BTextFont3 Is Nothing Then

            Else
                MovingText3.Font = My.Settings.BTextFont3

            End If

            If My.Settings.BTextFont4 Is Nothing Then

            Else
                MovingText4.Font = My.Settings.BTextFont4

            End If

            If My.Settings.BTextFont5 Is Nothing Then

            Else
                MovingText5.Font = My.Settings.BTextFont5

            End If

            If My.Settings.BTextFont6 Is Nothing Then

            Else
                MovingText6.Font = My.Settings.BTextFont6

            End If

            If My.Settings.BTextFont7 Is Nothing Then

            Else
                MovingText7.Font = My.Settings.BTextFont7

            End If

            If My.Settings.BTextFont8 Is Nothing Then

            Else
                MovingText8.Font = My.Settings.BTextFont8

            End If

            ' The texts saved with MtSave1 to 8 go back into their input boxes, which show them
            ' on their captions. A caption never saved keeps its text.
            If My.Settings.BmovText1 <> "" Then mTextInput1.Text = My.Settings.BmovText1
            ' A Nothing text setting compares equal to "" here, just as an empty one does, so
            ' neither can blank an input box that already holds text.
            If My.Settings.BmovText2 <> "" Then mTextInput2.Text = My.Settings.BmovText2
            If My.Settings.BmovText3 <> "" Then mTextInput3.Text = My.Settings.BmovText3
            If My.Settings.BmovText4 <> "" Then mTextInput4.Text = My.Settings.BmovText4
            If My.Settings.BmovText5 <> "" Then mTextInput5.Text = My.Settings.BmovText5
            If My.Settings.BmovText6 <> "" Then mTextInput6.Text = My.Settings.BmovText6
            If My.Settings.BmovText7 <> "" Then mTextInput7.Text = My.Settings.BmovText7
            If My.Settings.BmovText8 <> "" Then mTextInput8.Text = My.Settings.BmovText8

        Catch ex As Exception

        End Try

    End Sub
End Class
