' Picks a random foreground color for MovingText38 on CreatePic1 each time automcolortxt38 runs. A
' number from 1 to 50 is drawn and written into rlab1 on My.Forms.Menu. That label's Text is then
' read back to choose among 26 named colors through a chain of string comparisons. The label acts
' as shared state, keeping the last draw until something else changes it. Option Compare Text
' makes those comparisons case-insensitive, which changes nothing for the digit strings used here.
Option Compare Text
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Imports PELNELIA.CreatePic1
Imports WMPLib 'this is to identify the windows media player of video and music
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Devices
Imports System.Data.Common
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no parameters or return value; its only effects are the Text of rlab1 on My.Forms.Menu
    ''' and the ForeColor of CreatePic1.MovingText38, so repeated calls simply overwrite both.
    ''' </summary>
    Public Sub automcolortxt38()
        ' Any exception raised while drawing, writing the label or setting the color is caught and
        ' discarded, so the caller sees no error and a failure before the final assignment leaves
        ' ForeColor as it was.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim random As New Random(Guid.NewGuid().GetHashCode())
            ' Random.Next excludes its upper bound, so this yields 1 through 50. The Integer
            ' becomes its plain decimal string when assigned to Text, e.g. 7 becomes "7", which is
            ' exactly the form the branches below compare against, so every draw matches exactly
            ' one branch.
            My.Forms.Menu.rlab1.Text = random.Next(1, 51)

            ' Branches 1 to 24 list 24 colors, and branches 26 to 49 reuse the same 24 (26 repeats
            ' 1, then 27 through 49 repeat 24 down to 2). Each of those colors is therefore chosen
            ' 2 times in 50, or 4%.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText38.ForeColor = Color.Black


            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText38.ForeColor = Color.Lavender


            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText38.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText38.ForeColor = Color.Aqua


            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText38.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText38.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText38.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText38.ForeColor = Color.Coral


            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText38.ForeColor = Color.White


            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText38.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText38.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText38.ForeColor = Color.Violet


            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText38.ForeColor = Color.Green


            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText38.ForeColor = Color.Orange


            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText38.ForeColor = Color.Pink


            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText38.ForeColor = Color.Navy


            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText38.ForeColor = Color.Silver


            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText38.ForeColor = Color.Tan


            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText38.ForeColor = Color.PeachPuff


            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText38.ForeColor = Color.MediumTurquoise


            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText38.ForeColor = Color.Turquoise


            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText38.ForeColor = Color.MediumVioletRed


            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText38.ForeColor = Color.Olive


            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText38.ForeColor = Color.DimGray


            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 is the only value mapped to MidnightBlue, so that color comes up 1 time in
                ' 50, or 2%.
                CreatePic1.MovingText38.ForeColor = Color.MidnightBlue


            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' The repeated half starts here: 26 matches 1, then each later value walks back
                ' through the first list, e.g. 30 gives Turquoise just as 21 does, and 41 gives
                ' Red just as 10 does.
                CreatePic1.MovingText38.ForeColor = Color.Black


            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText38.ForeColor = Color.DimGray


            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText38.ForeColor = Color.Olive


            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText38.ForeColor = Color.MediumVioletRed


            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText38.ForeColor = Color.Turquoise


            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText38.ForeColor = Color.MediumTurquoise


            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText38.ForeColor = Color.PeachPuff


            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText38.ForeColor = Color.Tan


            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText38.ForeColor = Color.Silver


            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText38.ForeColor = Color.Navy


            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText38.ForeColor = Color.Pink


            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText38.ForeColor = Color.Orange


            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText38.ForeColor = Color.Green


            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText38.ForeColor = Color.Violet


            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText38.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText38.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText38.ForeColor = Color.White


            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText38.ForeColor = Color.Coral


            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText38.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText38.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText38.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText38.ForeColor = Color.Aqua


            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText38.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText38.ForeColor = Color.Lavender


            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' 50 is the only value giving LightGoldenrodYellow, the other 2% case; with every
                ' value from 1 to 50 handled, no draw falls past this branch and ForeColor is
                ' always reassigned.
                CreatePic1.MovingText38.ForeColor = Color.LightGoldenrodYellow

            End If
        Catch
        End Try
    End Sub

End Class
