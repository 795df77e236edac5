' Picks a random number from 1 to 50 on each call, writes it into the rlab1 label on the Menu
' form, and then reads that label back to choose the foreground colour of MovingText11 on
' CreatePic1. The label is the only place the number is kept, so the colour choice depends on its
' text. The text comparison mode set here governs the string equality tests in the If chain, but
' the label only ever holds digits, so case rules never change which branch matches. Any exception
' raised along the way is caught and discarded.
Option Compare Text

Imports System.Windows.Forms.AxHost
Imports WMPLib
Imports mshtml
Imports System.Security
Imports System.Windows
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Convert
Imports System.IO.Directory
Imports System.IO.Path
Imports Microsoft.Office.Interop

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Takes no arguments and returns nothing. Its only effects are the new label text and then the
    ''' colour change, in that order.
    ''' </summary>
    Public Sub automcolortxt11()

        ' The Catch below is empty, so an exception from any step ends the method silently. If it
        ' comes after the label is written, the label shows the new number while the colour keeps
        ' its previous value.
        Try
            ' A fresh generator is built on every call and seeded from a new GUID's hash rather
            ' than from the clock, so two calls made within the same clock tick are unlikely to
            ' share a seed.
            Dim gen As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the result is 1 through 50 inclusive. The
            ' Integer is implicitly converted to its decimal string, so 7 becomes "7" and matches
            ' the seventh test below.
            My.Forms.Menu.rlab1.Text = gen.Next(1, 51)

            ' The branches are tested in order against the label text. Numbers 27 to 49 repeat the
            ' colours of 24 down to 2, and 26 repeats the colour of 1, so Black and each colour
            ' from Lavender through DimGray have a 2 in 50 chance. MidnightBlue (25) and
            ' LightGoldenrodYellow (50) have 1 in 50 each. For example, 30 mirrors 21, and both
            ' give Turquoise.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText11.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText11.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText11.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText11.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText11.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText11.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText11.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText11.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText11.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText11.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText11.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText11.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText11.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText11.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText11.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText11.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText11.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText11.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText11.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText11.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText11.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText11.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText11.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText11.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                CreatePic1.MovingText11.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' This is where the second half begins. From here on, each value n from 27 to 49
                ' gives the same colour as 51 minus n, so 40 gives Yellow, like 11.
                CreatePic1.MovingText11.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText11.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText11.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText11.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText11.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText11.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText11.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText11.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText11.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText11.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText11.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText11.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText11.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText11.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText11.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText11.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText11.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText11.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText11.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText11.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText11.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText11.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText11.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText11.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' This is the only value that picks this colour, because it has no mirror in the
                ' first half of the chain. Each possible result of Next has a branch, so a colour
                ' is assigned whenever the label was written without error.
                CreatePic1.MovingText11.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch

        End Try
    End Sub

End Class
