' Picks a random foreground color for CreatePic1.MovingText24 each time automcolortxt24 is called.
' A number from 1 to 50 is drawn and written as text into My.Forms.Menu.rlab1. That label's text
' is then read back and matched against the strings "1" to "50" to choose the color. The label is
' the only state, and the number stays in it after the call. Any exception is swallowed, so a
' failed call leaves the color as it was.
Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports WMPLib

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

#Region "auto style color subs 24"

#Region "text "


    '''' <summary>
    ''' change forground color automatically!
    ''' </summary>
    ''' <remarks></remarks>
    Sub automcolortxt24()

        ' The empty Catch absorbs every error from the forms or controls, such as one thrown while
        ' they are being torn down. The caller never sees a failure, and the current ForeColor is
        ' simply kept.
        Try
            ' A new Random is built on each call, seeded from a fresh GUID's hash code. Default
            ' time-based seeding could give two calls made within the same clock tick the same
            ' number, and so the same color.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())

            ' Next(1, 51) excludes its upper bound, so the value runs from 1 to 50. It is
            ' converted implicitly to a string and stored in the label, and the chain below
            ' compares against that stored text, not against the Integer.
            My.Forms.Menu.rlab1.Text = rnd.Next(1, 51)

            ' Each branch tests the label's text against one decimal string. With Option Compare
            ' Text the match is case-insensitive, which makes no difference for digits. A text
            ' outside "1" to "50" falls through every branch and leaves the color unchanged.
            If My.Forms.Menu.rlab1.Text = "1" Then

                ' For example, a draw of 1 makes the text "1", which matches here and gives Black.
                ' A draw of 26 reaches the branch further down and also gives Black.
                CreatePic1.MovingText24.ForeColor = Color.Black

            ElseIf My.Forms.Menu.rlab1.Text = "2" Then

                CreatePic1.MovingText24.ForeColor = Color.Lavender


            ElseIf My.Forms.Menu.rlab1.Text = "3" Then

                CreatePic1.MovingText24.ForeColor = Color.DarkKhaki

            ElseIf My.Forms.Menu.rlab1.Text = "4" Then

                CreatePic1.MovingText24.ForeColor = Color.Aqua


            ElseIf My.Forms.Menu.rlab1.Text = "5" Then

                CreatePic1.MovingText24.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "6" Then

                CreatePic1.MovingText24.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "7" Then

                CreatePic1.MovingText24.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "8" Then

                CreatePic1.MovingText24.ForeColor = Color.Coral


            ElseIf My.Forms.Menu.rlab1.Text = "9" Then

                CreatePic1.MovingText24.ForeColor = Color.White


            ElseIf My.Forms.Menu.rlab1.Text = "10" Then

                CreatePic1.MovingText24.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "11" Then

                CreatePic1.MovingText24.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "12" Then

                CreatePic1.MovingText24.ForeColor = Color.Violet


            ElseIf My.Forms.Menu.rlab1.Text = "13" Then

                CreatePic1.MovingText24.ForeColor = Color.Green

            ElseIf My.Forms.Menu.rlab1.Text = "14" Then

                CreatePic1.MovingText24.ForeColor = Color.Orange

            ElseIf My.Forms.Menu.rlab1.Text = "15" Then

                CreatePic1.MovingText24.ForeColor = Color.Pink


            ElseIf My.Forms.Menu.rlab1.Text = "16" Then

                CreatePic1.MovingText24.ForeColor = Color.Navy


            ElseIf My.Forms.Menu.rlab1.Text = "17" Then

                CreatePic1.MovingText24.ForeColor = Color.Silver


            ElseIf My.Forms.Menu.rlab1.Text = "18" Then

                CreatePic1.MovingText24.ForeColor = Color.Tan


            ElseIf My.Forms.Menu.rlab1.Text = "19" Then

                CreatePic1.MovingText24.ForeColor = Color.PeachPuff


            ElseIf My.Forms.Menu.rlab1.Text = "20" Then

                CreatePic1.MovingText24.ForeColor = Color.MediumTurquoise


            ElseIf My.Forms.Menu.rlab1.Text = "21" Then

                CreatePic1.MovingText24.ForeColor = Color.Turquoise


            ElseIf My.Forms.Menu.rlab1.Text = "22" Then

                CreatePic1.MovingText24.ForeColor = Color.MediumVioletRed


            ElseIf My.Forms.Menu.rlab1.Text = "23" Then

                CreatePic1.MovingText24.ForeColor = Color.Olive

            ElseIf My.Forms.Menu.rlab1.Text = "24" Then

                CreatePic1.MovingText24.ForeColor = Color.DimGray

            ElseIf My.Forms.Menu.rlab1.Text = "25" Then

                ' MidnightBlue appears only under 25, so it has a 1 in 50 chance, while most other
                ' colors appear twice and have a 1 in 25 chance.
                CreatePic1.MovingText24.ForeColor = Color.MidnightBlue

            ElseIf My.Forms.Menu.rlab1.Text = "26" Then

                ' From 26 onward the list runs back through the first block. 26 repeats Black,
                ' then 27 to 49 repeat the colors of 24 down to 2. For example, 27 gives DimGray
                ' like 24, and 49 gives Lavender like 2.
                CreatePic1.MovingText24.ForeColor = Color.Black


            ElseIf My.Forms.Menu.rlab1.Text = "27" Then

                CreatePic1.MovingText24.ForeColor = Color.DimGray


            ElseIf My.Forms.Menu.rlab1.Text = "28" Then

                CreatePic1.MovingText24.ForeColor = Color.Olive


            ElseIf My.Forms.Menu.rlab1.Text = "29" Then

                CreatePic1.MovingText24.ForeColor = Color.MediumVioletRed


            ElseIf My.Forms.Menu.rlab1.Text = "30" Then

                CreatePic1.MovingText24.ForeColor = Color.Turquoise

            ElseIf My.Forms.Menu.rlab1.Text = "31" Then

                CreatePic1.MovingText24.ForeColor = Color.MediumTurquoise


            ElseIf My.Forms.Menu.rlab1.Text = "32" Then

                CreatePic1.MovingText24.ForeColor = Color.PeachPuff


            ElseIf My.Forms.Menu.rlab1.Text = "33" Then

                CreatePic1.MovingText24.ForeColor = Color.Tan


            ElseIf My.Forms.Menu.rlab1.Text = "34" Then

                CreatePic1.MovingText24.ForeColor = Color.Silver


            ElseIf My.Forms.Menu.rlab1.Text = "35" Then

                CreatePic1.MovingText24.ForeColor = Color.Navy


            ElseIf My.Forms.Menu.rlab1.Text = "36" Then

                CreatePic1.MovingText24.ForeColor = Color.Pink


            ElseIf My.Forms.Menu.rlab1.Text = "37" Then

                CreatePic1.MovingText24.ForeColor = Color.Orange


            ElseIf My.Forms.Menu.rlab1.Text = "38" Then

                CreatePic1.MovingText24.ForeColor = Color.Green


            ElseIf My.Forms.Menu.rlab1.Text = "39" Then

                CreatePic1.MovingText24.ForeColor = Color.Violet


            ElseIf My.Forms.Menu.rlab1.Text = "40" Then

                CreatePic1.MovingText24.ForeColor = Color.Yellow


            ElseIf My.Forms.Menu.rlab1.Text = "41" Then

                CreatePic1.MovingText24.ForeColor = Color.Red


            ElseIf My.Forms.Menu.rlab1.Text = "42" Then

                CreatePic1.MovingText24.ForeColor = Color.White


            ElseIf My.Forms.Menu.rlab1.Text = "43" Then

                CreatePic1.MovingText24.ForeColor = Color.Coral


            ElseIf My.Forms.Menu.rlab1.Text = "44" Then

                CreatePic1.MovingText24.ForeColor = Color.Brown


            ElseIf My.Forms.Menu.rlab1.Text = "45" Then

                CreatePic1.MovingText24.ForeColor = Color.Blue


            ElseIf My.Forms.Menu.rlab1.Text = "46" Then

                CreatePic1.MovingText24.ForeColor = Color.Maroon


            ElseIf My.Forms.Menu.rlab1.Text = "47" Then

                CreatePic1.MovingText24.ForeColor = Color.Aqua


            ElseIf My.Forms.Menu.rlab1.Text = "48" Then

                CreatePic1.MovingText24.ForeColor = Color.DarkKhaki


            ElseIf My.Forms.Menu.rlab1.Text = "49" Then

                CreatePic1.MovingText24.ForeColor = Color.Lavender

            ElseIf My.Forms.Menu.rlab1.Text = "50" Then

                ' LightGoldenrodYellow appears only under 50, so, like MidnightBlue, it is drawn
                ' half as often as the doubled colors.
                CreatePic1.MovingText24.ForeColor = Color.LightGoldenrodYellow
            End If

        Catch
        End Try

    End Sub

#End Region

#End Region

End Class
