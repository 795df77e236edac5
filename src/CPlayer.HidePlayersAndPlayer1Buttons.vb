' Changes which controls on the CPlayer form are shown and handles removing a track from the first
' chord list. displayer3 hides the eight player controls and the eight chord lists. displayer4
' shows the players and keeps the lists hidden. groupsoff shrinks the eight player groups to
' nothing. The removeselec handler deletes the highlighted row of ChordsDJList1 and refreshes the
' three count labels from that list.
Imports System.Management

Imports WMPLib
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Ports
Imports Microsoft.Office.Interop
Imports System.Drawing
Imports Microsoft.Office.Core
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Devices
Imports System.Data.SqlClient.SqlConnection
Imports System.Collections.Generic

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An exception on any line jumps to the empty Catch, so the controls after it keep their state
    ''' and nothing reports the failure.
    ''' </summary>
    Sub displayer3()
        Try

            cmplayer1.Visible = False
            cmplayer2.Visible = False
            cmplayer3.Visible = False
            cmplayer4.Visible = False
            cmplayer5.Visible = False
            cmplayer6.Visible = False
            cmplayer7.Visible = False
            cmplayer8.Visible = False

            ChordsDJList1.Visible = False
            ChordsDJList2.Visible = False
            ChordsDJList3.Visible = False
            ChordsDJList4.Visible = False
            ChordsDJList5.Visible = False
            ChordsDJList6.Visible = False
            ChordsDJList7.Visible = False
            ChordsDJList8.Visible = False

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Makes the same swap as displayer3, except that all eight players are shown while the eight
    ''' chord lists stay hidden.
    ''' </summary>
    Sub displayer4()
        Try


            cmplayer1.Visible = True
            cmplayer2.Visible = True
            cmplayer3.Visible = True
            cmplayer4.Visible = True
            cmplayer5.Visible = True
            cmplayer6.Visible = True
            cmplayer7.Visible = True
            cmplayer8.Visible = True

            ChordsDJList1.Visible = False
            ChordsDJList2.Visible = False
            ChordsDJList3.Visible = False
            ChordsDJList4.Visible = False
            ChordsDJList5.Visible = False
            ChordsDJList6.Visible = False
            ChordsDJList7.Visible = False
            ChordsDJList8.Visible = False

        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Each group is collapsed to zero width and height instead of being hidden, so its Visible
    ''' value is left as it was.
    ''' </summary>
    Sub groupsoff()
        Try
            PlayerGroup1.Size = New Size(0, 0)
            PlayerGroup2.Size = New Size(0, 0)
            PlayerGroup3.Size = New Size(0, 0)
            PlayerGroup4.Size = New Size(0, 0)
            PlayerGroup5.Size = New Size(0, 0)
            PlayerGroup6.Size = New Size(0, 0)
            PlayerGroup7.Size = New Size(0, 0)
            PlayerGroup8.Size = New Size(0, 0)
        Catch

        End Try

    End Sub

    Sub Selnone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seleclist.Click

    End Sub

    Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec1.Click

    End Sub

    Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec.Click
        Try
            ' RemoveAt takes out the highlighted row, even when the same path was added more
            ' than once.
            If ChordsDJList1.SelectedIndex >= 0 Then ChordsDJList1.Items.RemoveAt(ChordsDJList1.SelectedIndex)

            ' Both labels get the raw count. TCount gets FormatNumber with zero decimals, so 1234
            ' shows as "1,234" under a culture that groups thousands with commas.
            trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
            trackPlayer1.Text = ChordsDJList1.Items.Count
            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

            ' The string "-1" is converted before it is compared with the integer index. When
            ' nothing is selected, the top row is selected. On an empty list, the error from
            ' setting index 0 goes to the Catch.
            If ChordsDJList1.SelectedIndex = "-1" Then
                ChordsDJList1.SelectedIndex = "0"
            Else
            End If


        Catch ex As Exception


        End Try
    End Sub

    Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec.Click

    End Sub

End Class
