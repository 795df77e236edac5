' Draws a random whole number from 1 to 50, stores it as text in the rlab1 label on the Menu
' form's default instance, and then reads that label back to pick a fore color for the
' MovingText29 control on the CreatePic1 default instance. The label is the only link between the
' draw and the color choice, so the drawn number stays in rlab1 after the call returns. Option
' Compare Text makes the string tests below case-insensitive, which has no effect on these
' digit-only values.
Option Compare Text
Imports WMPLib
Imports AxWMPLib
Imports System
Imports AxShockwaveFlashObjects
Imports Microsoft.Win32
Imports System.Windows.Forms
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one of 26 distinct colors. Numbers 27 to 49 repeat the colors of 24 down to 2, in
    ''' pairs whose numbers add up to 51, and 26 repeats the Black of 1. That gives 24 colors a 2 in
    ''' 50 chance each, while MidnightBlue and LightGoldenrodYellow get 1 in 50 each. For example, a
    ''' draw of 4 or of 47 (4 + 47 = 51) both give Aqua.
    ''' </summary>
    Public Sub automcolortxt29()
        ' The empty Catch swallows any exception in the body, so the method still returns
        ' normally. A failure before a color is set leaves the fore color as it was. If the
        ' failure comes after the label assignment, rlab1 already holds the new number.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim genrator As System.Random = New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 51) excludes its upper bound, so the draw lies in 1 to 50. This matches the
            ' 50 branches below, so no draw goes without a color. The Integer is turned into its
            ' decimal text on assignment, so 7 becomes "7", which is the form the string tests
            ' compare against.
            My.Forms.Menu.rlab1.Text = (genrator.Next(1, 51))
            ' The tests read the label's Text back rather than the drawn number, so the chosen
            ' color depends on what the label holds at this moment.
            If My.Forms.Menu.rlab1.Text = "1" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' 25 sits at the middle of the mirrored pattern, and MidnightBlue appears in no
                ' other branch, so it is the rarer of the two unpaired colors along with 50.
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' 26 falls outside the sum-to-51 pairing and repeats Black from 1, giving Black
                ' the same two-in-fifty weight as the paired colors.
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow is reached only by 50, the top of the draw range, and
                ' appears nowhere else in the chain. A draw outside 1 to 50 cannot occur here, so
                ' no trailing Else is reached.
                My.Forms.CreatePic1.MovingText29.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
End Class
