' Picks a random fore color for the MovingText17 control on CreatePic1. A number from 1 to 50 is
' drawn, written as text into the rlab1 label on the Menu form, and then read back from that label
' to choose one of fifty color branches. The label is the only place the draw is kept, so it still
' shows the last number after the call returns. Option Compare Text makes the string comparisons
' below case-insensitive, which has no effect on the digit strings they compare.
Option Compare Text
Imports System.Data.OleDb
Imports System.Drawing.Imaging

Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Net.Sockets
Imports System.Math
Imports AxWMPLib
Imports System.Media
Imports WMPLib
Imports System.Windows.Forms
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

''' <summary>
''' Takes no arguments and returns nothing. Its only effects are on rlab1.Text and
''' MovingText17.ForeColor, so calling it again simply redraws and recolors.
''' </summary>
Public Sub automcolortxt17()
    ' An exception anywhere in the body is caught and ignored, and whatever was already set before
    ' it stays in place.
    Try
        ' Each call seeds a new Random from a Guid, so calls close together draw independently.
        Dim ran As New Random(Guid.NewGuid().GetHashCode())
        ' Next(1, 51) excludes its upper bound, so the draw is 1 through 50. The Integer is turned
        ' into its decimal string on assignment, so 7 becomes "7", which is the form the branches
        ' below test.
        My.Forms.Menu.rlab1.Text = ran.Next(1, 51)
        ' Each branch compares the label text with one number's string. Exactly one branch
        ' matches, because the draw covers 1 to 50 and every value has a branch. The chain is
        ' tested from the top down, so a draw of 50 passes 49 comparisons before it matches.
        If My.Forms.Menu.rlab1.Text = "1" Then
            ' Slots 1 to 25 hold 25 distinct colors, and slots 26 to 49 repeat them in mirrored
            ' order.
            CreatePic1.MovingText17.ForeColor = Color.Black
        ElseIf My.Forms.Menu.rlab1.Text = "2" Then
            CreatePic1.MovingText17.ForeColor = Color.Lavender
        ElseIf My.Forms.Menu.rlab1.Text = "3" Then
            CreatePic1.MovingText17.ForeColor = Color.DarkKhaki
        ElseIf My.Forms.Menu.rlab1.Text = "4" Then
            CreatePic1.MovingText17.ForeColor = Color.Aqua
        ElseIf My.Forms.Menu.rlab1.Text = "5" Then
            CreatePic1.MovingText17.ForeColor = Color.Maroon
        ElseIf My.Forms.Menu.rlab1.Text = "6" Then
            CreatePic1.MovingText17.ForeColor = Color.Blue
        ElseIf My.Forms.Menu.rlab1.Text = "7" Then
            CreatePic1.MovingText17.ForeColor = Color.Brown
        ElseIf My.Forms.Menu.rlab1.Text = "8" Then
            CreatePic1.MovingText17.ForeColor = Color.Coral
        ElseIf My.Forms.Menu.rlab1.Text = "9" Then
            CreatePic1.MovingText17.ForeColor = Color.White
        ElseIf My.Forms.Menu.rlab1.Text = "10" Then
            CreatePic1.MovingText17.ForeColor = Color.Red
        ElseIf My.Forms.Menu.rlab1.Text = "11" Then
            CreatePic1.MovingText17.ForeColor = Color.Yellow
        ElseIf My.Forms.Menu.rlab1.Text = "12" Then
            CreatePic1.MovingText17.ForeColor = Color.Violet
        ElseIf My.Forms.Menu.rlab1.Text = "13" Then
            CreatePic1.MovingText17.ForeColor = Color.Green
        ElseIf My.Forms.Menu.rlab1.Text = "14" Then
            CreatePic1.MovingText17.ForeColor = Color.Orange
        ElseIf My.Forms.Menu.rlab1.Text = "15" Then
            CreatePic1.MovingText17.ForeColor = Color.Pink
        ElseIf My.Forms.Menu.rlab1.Text = "16" Then
            CreatePic1.MovingText17.ForeColor = Color.Navy
        ElseIf My.Forms.Menu.rlab1.Text = "17" Then
            CreatePic1.MovingText17.ForeColor = Color.Silver
        ElseIf My.Forms.Menu.rlab1.Text = "18" Then
            CreatePic1.MovingText17.ForeColor = Color.Tan
        ElseIf My.Forms.Menu.rlab1.Text = "19" Then
            CreatePic1.MovingText17.ForeColor = Color.PeachPuff
        ElseIf My.Forms.Menu.rlab1.Text = "20" Then
            CreatePic1.MovingText17.ForeColor = Color.MediumTurquoise
        ElseIf My.Forms.Menu.rlab1.Text = "21" Then
            CreatePic1.MovingText17.ForeColor = Color.Turquoise
        ElseIf My.Forms.Menu.rlab1.Text = "22" Then
            CreatePic1.MovingText17.ForeColor = Color.MediumVioletRed
        ElseIf My.Forms.Menu.rlab1.Text = "23" Then
            CreatePic1.MovingText17.ForeColor = Color.Olive
        ElseIf My.Forms.Menu.rlab1.Text = "24" Then
            CreatePic1.MovingText17.ForeColor = Color.DimGray
        ElseIf My.Forms.Menu.rlab1.Text = "25" Then
            CreatePic1.MovingText17.ForeColor = Color.MidnightBlue
        ElseIf My.Forms.Menu.rlab1.Text = "26" Then
            ' Slot 26 repeats slot 1 (Black), and slots 27 to 49 count back from slot 24 to slot
            ' 2. For example, 27 is DimGray like 24, and 49 is Lavender like 2. As a result, most
            ' colors have two slots and a 2 in 50 (4%) chance, while MidnightBlue in slot 25 has
            ' only one.
            CreatePic1.MovingText17.ForeColor = Color.Black
        ElseIf My.Forms.Menu.rlab1.Text = "27" Then
            CreatePic1.MovingText17.ForeColor = Color.DimGray
        ElseIf My.Forms.Menu.rlab1.Text = "28" Then
            CreatePic1.MovingText17.ForeColor = Color.Olive
        ElseIf My.Forms.Menu.rlab1.Text = "29" Then
            CreatePic1.MovingText17.ForeColor = Color.MediumVioletRed
        ElseIf My.Forms.Menu.rlab1.Text = "30" Then
            CreatePic1.MovingText17.ForeColor = Color.Turquoise
        ElseIf My.Forms.Menu.rlab1.Text = "31" Then
            CreatePic1.MovingText17.ForeColor = Color.MediumTurquoise
        ElseIf My.Forms.Menu.rlab1.Text = "32" Then
            CreatePic1.MovingText17.ForeColor = Color.PeachPuff
        ElseIf My.Forms.Menu.rlab1.Text = "33" Then
            CreatePic1.MovingText17.ForeColor = Color.Tan
        ElseIf My.Forms.Menu.rlab1.Text = "34" Then
            CreatePic1.MovingText17.ForeColor = Color.Silver
        ElseIf My.Forms.Menu.rlab1.Text = "35" Then
            CreatePic1.MovingText17.ForeColor = Color.Navy
        ElseIf My.Forms.Menu.rlab1.Text = "36" Then
            CreatePic1.MovingText17.ForeColor = Color.Pink
        ElseIf My.Forms.Menu.rlab1.Text = "37" Then
            CreatePic1.MovingText17.ForeColor = Color.Orange
        ElseIf My.Forms.Menu.rlab1.Text = "38" Then
            CreatePic1.MovingText17.ForeColor = Color.Green
        ElseIf My.Forms.Menu.rlab1.Text = "39" Then
            CreatePic1.MovingText17.ForeColor = Color.Violet
        ElseIf My.Forms.Menu.rlab1.Text = "40" Then
            CreatePic1.MovingText17.ForeColor = Color.Yellow
        ElseIf My.Forms.Menu.rlab1.Text = "41" Then
            CreatePic1.MovingText17.ForeColor = Color.Red
        ElseIf My.Forms.Menu.rlab1.Text = "42" Then
            CreatePic1.MovingText17.ForeColor = Color.White
        ElseIf My.Forms.Menu.rlab1.Text = "43" Then
            CreatePic1.MovingText17.ForeColor = Color.Coral
        ElseIf My.Forms.Menu.rlab1.Text = "44" Then
            CreatePic1.MovingText17.ForeColor = Color.Brown
        ElseIf My.Forms.Menu.rlab1.Text = "45" Then
            CreatePic1.MovingText17.ForeColor = Color.Blue
        ElseIf My.Forms.Menu.rlab1.Text = "46" Then
            CreatePic1.MovingText17.ForeColor = Color.Maroon
        ElseIf My.Forms.Menu.rlab1.Text = "47" Then
            CreatePic1.MovingText17.ForeColor = Color.Aqua
        ElseIf My.Forms.Menu.rlab1.Text = "48" Then
            CreatePic1.MovingText17.ForeColor = Color.DarkKhaki
        ElseIf My.Forms.Menu.rlab1.Text = "49" Then
            CreatePic1.MovingText17.ForeColor = Color.Lavender
        ElseIf My.Forms.Menu.rlab1.Text = "50" Then
            ' LightGoldenrodYellow appears only in slot 50, so like MidnightBlue it has a 1 in 50
            ' (2%) chance. If the Next bounds are widened without extending this chain, the higher
            ' draws match no branch and the color stays unchanged.
            CreatePic1.MovingText17.ForeColor = Color.LightGoldenrodYellow
        End If
    Catch ex As Exception

    End Try
End Sub

End Class
