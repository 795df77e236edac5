' Randomly recolours parts of the frame and text windows, one target per call. The two text
' methods each draw a whole number, write it into the label rlab1 on My.Forms.Menu, and read that
' label back to choose one control and the fixed named colour it gets. automcolorchng instead
' draws an opaque RGB colour and paints the four inner panels of the window whose number is held
' in PicOptionColor. Each call builds its own Random, so no random state carries over between
' calls; the shared state is rlab1, which both text methods overwrite, and PicOptionColor, which
' is only read here. No call order is required, and any exception is caught and dropped inside the
' method that raised it. Option Compare Text makes the "=" string tests below case-insensitive,
' which does not change how the digit strings compare.
Option Compare Text

Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Media

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Changes the foreground colour of at most one text window per call. The draw of 1 to 25 picks
    ''' both the window and the colour: 1 to 16 address CreateText1 to CreateText16, and 17 to 25
    ''' wrap back to CreateText1 to CreateText9 with a second colour. So CreateText1 to CreateText9
    ''' each have two possible colours at a chance of 1 in 25 each, while CreateText10 to
    ''' CreateText16 have one. The other windows keep whatever colour they had.
    ''' </summary>
    Public Sub automcolortxtchange1()
        ' The empty Catch swallows any failure, such as a form or control that cannot be reached,
        ' and the method returns without a message. A change made before the failure stays, so
        ' rlab1 can show a number whose colour was never applied.
        Try

            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim rd1 As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 26) excludes its upper bound, so the draw is 1 through 25. Assigning the
            ' Integer to Text converts it to its decimal string, for example 7 becomes "7", and
            ' the branches below compare that string rather than the number. The label is both
            ' where the draw is stored and what selects the branch, and it keeps the number after
            ' the call returns.
            My.Forms.Menu.rlab1.Text = rd1.Next(1, 26)

            ' The branches are chained with ElseIf, so at most one runs. Their strings have no
            ' leading zeros, which matches the conversion above: a draw of 9 gives "9", never
            ' "09".
            If My.Forms.Menu.rlab1.Text = "1" Then
                ' The test is on the window's Visible property, while the colour is set on its
                ' Text1 control. If the drawn window is hidden, the call changes nothing and no
                ' new number is drawn, so a hidden window turns that call into a no-op.
                If CreateText1.Visible = True Then
                    ' Worked case: a draw of 1 turns CreateText1's text Black and a draw of 17
                    ' turns it Red. After many calls its colour is whichever of the two was drawn
                    ' last while the window was visible.
                    CreateText1.Text1.ForeColor = Color.Black
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreateText2.Visible = True Then
                    CreateText2.Text1.ForeColor = Color.MidnightBlue
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreateText3.Visible = True Then
                    CreateText3.Text1.ForeColor = Color.DimGray
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreateText4.Visible = True Then
                    CreateText4.Text1.ForeColor = Color.Olive
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreateText5.Visible = True Then
                    CreateText5.Text1.ForeColor = Color.MediumVioletRed
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreateText6.Visible = True Then
                    CreateText6.Text1.ForeColor = Color.Turquoise
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreateText7.Visible = True Then
                    CreateText7.Text1.ForeColor = Color.MediumTurquoise
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreateText8.Visible = True Then
                    CreateText8.Text1.ForeColor = Color.PeachPuff
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreateText9.Visible = True Then
                    CreateText9.Text1.ForeColor = Color.Tan
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                If CreateText10.Visible = True Then
                    CreateText10.Text1.ForeColor = Color.Silver
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreateText11.Visible = True Then
                    CreateText11.Text1.ForeColor = Color.Navy
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreateText12.Visible = True Then
                    CreateText12.Text1.ForeColor = Color.Pink
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreateText13.Visible = True Then
                    CreateText13.Text1.ForeColor = Color.Orange
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreateText14.Visible = True Then
                    CreateText14.Text1.ForeColor = Color.Green
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreateText15.Visible = True Then
                    CreateText15.Text1.ForeColor = Color.Violet
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreateText16.Visible = True Then
                    CreateText16.Text1.ForeColor = Color.Yellow
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                ' The second pass starts here, and the window number is the draw minus 16: 17
                ' gives CreateText1 and 25 gives CreateText9. A new branch for "26" would never
                ' run unless the upper bound of Next is raised to 27.
                If CreateText1.Visible = True Then
                    CreateText1.Text1.ForeColor = Color.Red
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                If CreateText2.Visible = True Then
                    CreateText2.Text1.ForeColor = Color.White
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                If CreateText3.Visible = True Then
                    CreateText3.Text1.ForeColor = Color.Coral
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                If CreateText4.Visible = True Then
                    CreateText4.Text1.ForeColor = Color.Brown
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                If CreateText5.Visible = True Then
                    CreateText5.Text1.ForeColor = Color.Blue
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                If CreateText6.Visible = True Then
                    CreateText6.Text1.ForeColor = Color.Maroon
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                If CreateText7.Visible = True Then
                    CreateText7.Text1.ForeColor = Color.Aqua
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                If CreateText8.Visible = True Then
                    CreateText8.Text1.ForeColor = Color.DarkKhaki
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                ' This is the last branch, and there is no Else. A label text outside "1" to "25"
                ' therefore recolours nothing, which the draw above cannot produce.
                If CreateText9.Visible = True Then
                    CreateText9.Text1.ForeColor = Color.Lavender
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Applies the same draw-and-select scheme to the moving text controls of the CreatePic1
    ''' window. Each draw from 1 to 50 maps to the MovingText control with the same suffix, so each
    ''' control has one fixed colour and a chance of 1 in 50 per call. Unlike automcolortxtchange1,
    ''' visibility is tested on the individual control rather than on the window that holds it.
    ''' Because this method also writes rlab1, the label shows whichever of the two text methods ran
    ''' last.
    ''' </summary>
    Public Sub automcolortxtchange2()
        Try

            ' The seeding is the same as in automcolortxtchange1.
            Dim rd1 As New Random(Guid.NewGuid().GetHashCode())

            ' Next(1, 51) gives 1 through 50. The branch number always equals the MovingText
            ' suffix, so adding a MovingText51 needs both a new branch and an upper bound of 52.
            My.Forms.Menu.rlab1.Text = rd1.Next(1, 51)

            If My.Forms.Menu.rlab1.Text = "1" Then
                ' A hidden moving text is skipped even when its number is drawn, and the call then
                ' changes nothing. The other moving texts keep their colours.
                If CreatePic1.MovingText1.Visible = True Then
                    ' Draws 2 to 25 use automcolortxtchange1's colours 25 down to 2 in reverse,
                    ' starting Lavender, DarkKhaki, Aqua. Draws 26 to 49 use that list forwards
                    ' without MidnightBlue, starting Black, DimGray, Olive. So most colours appear
                    ' on two controls here; Black, for example, is on MovingText1 and
                    ' MovingText26.
                    CreatePic1.MovingText1.ForeColor = Color.Black
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                If CreatePic1.MovingText2.Visible = True Then
                    CreatePic1.MovingText2.ForeColor = Color.Lavender
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                If CreatePic1.MovingText3.Visible = True Then
                    CreatePic1.MovingText3.ForeColor = Color.DarkKhaki
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                If CreatePic1.MovingText4.Visible = True Then
                    CreatePic1.MovingText4.ForeColor = Color.Aqua
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                If CreatePic1.MovingText5.Visible = True Then
                    CreatePic1.MovingText5.ForeColor = Color.Maroon
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                If CreatePic1.MovingText6.Visible = True Then
                    CreatePic1.MovingText6.ForeColor = Color.Blue
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                If CreatePic1.MovingText7.Visible = True Then
                    CreatePic1.MovingText7.ForeColor = Color.Brown
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                If CreatePic1.MovingText8.Visible = True Then
                    CreatePic1.MovingText8.ForeColor = Color.Coral
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                If CreatePic1.MovingText9.Visible = True Then
                    CreatePic1.MovingText9.ForeColor = Color.White
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                If CreatePic1.MovingText10.Visible = True Then
                    CreatePic1.MovingText10.ForeColor = Color.Red
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                If CreatePic1.MovingText11.Visible = True Then
                    CreatePic1.MovingText11.ForeColor = Color.Yellow
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                If CreatePic1.MovingText12.Visible = True Then
                    CreatePic1.MovingText12.ForeColor = Color.Violet
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                If CreatePic1.MovingText13.Visible = True Then
                    CreatePic1.MovingText13.ForeColor = Color.Green
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                If CreatePic1.MovingText14.Visible = True Then
                    CreatePic1.MovingText14.ForeColor = Color.Orange
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                If CreatePic1.MovingText15.Visible = True Then
                    CreatePic1.MovingText15.ForeColor = Color.Pink
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                If CreatePic1.MovingText16.Visible = True Then
                    CreatePic1.MovingText16.ForeColor = Color.Navy
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                If CreatePic1.MovingText17.Visible = True Then
                    CreatePic1.MovingText17.ForeColor = Color.Silver
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                If CreatePic1.MovingText18.Visible = True Then
                    CreatePic1.MovingText18.ForeColor = Color.Tan
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                If CreatePic1.MovingText19.Visible = True Then
                    CreatePic1.MovingText19.ForeColor = Color.PeachPuff
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                If CreatePic1.MovingText20.Visible = True Then
                    CreatePic1.MovingText20.ForeColor = Color.MediumTurquoise
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                If CreatePic1.MovingText21.Visible = True Then
                    CreatePic1.MovingText21.ForeColor = Color.Turquoise
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                If CreatePic1.MovingText22.Visible = True Then
                    CreatePic1.MovingText22.ForeColor = Color.MediumVioletRed
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                If CreatePic1.MovingText23.Visible = True Then
                    CreatePic1.MovingText23.ForeColor = Color.Olive
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                If CreatePic1.MovingText24.Visible = True Then
                    CreatePic1.MovingText24.ForeColor = Color.DimGray
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                If CreatePic1.MovingText25.Visible = True Then
                    CreatePic1.MovingText25.ForeColor = Color.MidnightBlue
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                ' Black here repeats the colour of MovingText1. From this draw the colours follow
                ' automcolortxtchange1's order from its draw 1, skipping MidnightBlue, so 27 takes
                ' DimGray.
                If CreatePic1.MovingText26.Visible = True Then
                    CreatePic1.MovingText26.ForeColor = Color.Black
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                If CreatePic1.MovingText27.Visible = True Then
                    CreatePic1.MovingText27.ForeColor = Color.DimGray
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                If CreatePic1.MovingText28.Visible = True Then
                    CreatePic1.MovingText28.ForeColor = Color.Olive
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                If CreatePic1.MovingText29.Visible = True Then
                    CreatePic1.MovingText29.ForeColor = Color.MediumVioletRed
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                If CreatePic1.MovingText30.Visible = True Then
                    CreatePic1.MovingText30.ForeColor = Color.Turquoise
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                If CreatePic1.MovingText31.Visible = True Then
                    CreatePic1.MovingText31.ForeColor = Color.MediumTurquoise
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                If CreatePic1.MovingText32.Visible = True Then
                    CreatePic1.MovingText32.ForeColor = Color.PeachPuff
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                If CreatePic1.MovingText33.Visible = True Then
                    CreatePic1.MovingText33.ForeColor = Color.Tan
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                If CreatePic1.MovingText34.Visible = True Then
                    CreatePic1.MovingText34.ForeColor = Color.Silver
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                If CreatePic1.MovingText35.Visible = True Then
                    CreatePic1.MovingText35.ForeColor = Color.Navy
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                If CreatePic1.MovingText36.Visible = True Then
                    CreatePic1.MovingText36.ForeColor = Color.Pink
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                If CreatePic1.MovingText37.Visible = True Then
                    CreatePic1.MovingText37.ForeColor = Color.Orange
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                If CreatePic1.MovingText38.Visible = True Then
                    CreatePic1.MovingText38.ForeColor = Color.Green
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                If CreatePic1.MovingText39.Visible = True Then
                    CreatePic1.MovingText39.ForeColor = Color.Violet
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                If CreatePic1.MovingText40.Visible = True Then
                    CreatePic1.MovingText40.ForeColor = Color.Yellow
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                If CreatePic1.MovingText41.Visible = True Then
                    CreatePic1.MovingText41.ForeColor = Color.Red
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                If CreatePic1.MovingText42.Visible = True Then
                    CreatePic1.MovingText42.ForeColor = Color.White
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                If CreatePic1.MovingText43.Visible = True Then
                    CreatePic1.MovingText43.ForeColor = Color.Coral
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                If CreatePic1.MovingText44.Visible = True Then
                    CreatePic1.MovingText44.ForeColor = Color.Brown
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                If CreatePic1.MovingText45.Visible = True Then
                    CreatePic1.MovingText45.ForeColor = Color.Blue
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                If CreatePic1.MovingText46.Visible = True Then
                    CreatePic1.MovingText46.ForeColor = Color.Maroon
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                If CreatePic1.MovingText47.Visible = True Then
                    CreatePic1.MovingText47.ForeColor = Color.Aqua
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                If CreatePic1.MovingText48.Visible = True Then
                    CreatePic1.MovingText48.ForeColor = Color.DarkKhaki
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                If CreatePic1.MovingText49.Visible = True Then
                    CreatePic1.MovingText49.ForeColor = Color.Lavender
                End If
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' LightGoldenrodYellow appears only on this branch and is the one colour used by
                ' neither automcolortxtchange1 nor the other 49 branches.
                If CreatePic1.MovingText50.Visible = True Then
                    CreatePic1.MovingText50.ForeColor = Color.LightGoldenrodYellow
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Gives the four inner panels of the frame window numbered in PicOptionColor one new random
    ''' colour. The timers of the automatic frame colour pick that number from the visible windows.
    ''' CreatePic25 has no inner panels and is left as it is.
    ''' </summary>
    Public Sub automcolorchng()
        ' Any exception ends the method silently. The tests below are separate statements, so a
        ' failure on the matching line stops the method, but by then no later line could have
        ' matched anyway.
        Try
            ' Seeded the same way as the two text methods, with one fresh Random per call.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' Next(256) returns 0 to 255, so each channel covers a full byte. The three-argument
            ' FromArgb makes the colour fully opaque; draws of 12, 200 and 90, for example, give
            ' RGB(12, 200, 90) at alpha 255. The colour is drawn before the number is checked, so
            ' it is drawn even when no window matches.
            Dim clr As Color = Color.FromArgb(rnd.Next(256), rnd.Next(256), rnd.Next(256))
            ' In a single-line If, every colon-separated assignment after Then belongs to the
            ' condition, so all four panels change together, and only when the text matches. All
            ' four receive the same colour. These are independent Ifs, not ElseIf, so each of the
            ' 45 tests runs on every call, yet PicOptionColor's text can equal only one of them.
            If PicOptionColor.Text = "1" Then CreatePic1.Panel1.BackColor = clr : CreatePic1.Panel2.BackColor = clr : CreatePic1.Panel3.BackColor = clr : CreatePic1.Panel4.BackColor = clr
            If PicOptionColor.Text = "2" Then CreatePic2.Panel1.BackColor = clr : CreatePic2.Panel2.BackColor = clr : CreatePic2.Panel3.BackColor = clr : CreatePic2.Panel4.BackColor = clr
            If PicOptionColor.Text = "3" Then CreatePic3.Panel1.BackColor = clr : CreatePic3.Panel2.BackColor = clr : CreatePic3.Panel3.BackColor = clr : CreatePic3.Panel4.BackColor = clr
            If PicOptionColor.Text = "4" Then CreatePic4.Panel1.BackColor = clr : CreatePic4.Panel2.BackColor = clr : CreatePic4.Panel3.BackColor = clr : CreatePic4.Panel4.BackColor = clr
            If PicOptionColor.Text = "5" Then CreatePic5.Panel1.BackColor = clr : CreatePic5.Panel2.BackColor = clr : CreatePic5.Panel3.BackColor = clr : CreatePic5.Panel4.BackColor = clr
            If PicOptionColor.Text = "6" Then CreatePic6.Panel1.BackColor = clr : CreatePic6.Panel2.BackColor = clr : CreatePic6.Panel3.BackColor = clr : CreatePic6.Panel4.BackColor = clr
            If PicOptionColor.Text = "7" Then CreatePic7.Panel1.BackColor = clr : CreatePic7.Panel2.BackColor = clr : CreatePic7.Panel3.BackColor = clr : CreatePic7.Panel4.BackColor = clr
            If PicOptionColor.Text = "8" Then CreatePic8.Panel1.BackColor = clr : CreatePic8.Panel2.BackColor = clr : CreatePic8.Panel3.BackColor = clr : CreatePic8.Panel4.BackColor = clr
            If PicOptionColor.Text = "9" Then CreatePic9.Panel1.BackColor = clr : CreatePic9.Panel2.BackColor = clr : CreatePic9.Panel3.BackColor = clr : CreatePic9.Panel4.BackColor = clr
            ' The number 10 addresses PLAYLISTCOLOR, not a window numbered 10 in its name. The
            ' mapping is kept only in these text tests, so renumbering a window means editing this
            ' list.
            If PicOptionColor.Text = "10" Then PLAYLISTCOLOR.Panel1.BackColor = clr : PLAYLISTCOLOR.Panel2.BackColor = clr : PLAYLISTCOLOR.Panel3.BackColor = clr : PLAYLISTCOLOR.Panel4.BackColor = clr
            If PicOptionColor.Text = "11" Then CreatePic11.Panel1.BackColor = clr : CreatePic11.Panel2.BackColor = clr : CreatePic11.Panel3.BackColor = clr : CreatePic11.Panel4.BackColor = clr
            If PicOptionColor.Text = "12" Then CreatePic12.Panel1.BackColor = clr : CreatePic12.Panel2.BackColor = clr : CreatePic12.Panel3.BackColor = clr : CreatePic12.Panel4.BackColor = clr
            If PicOptionColor.Text = "13" Then CreatePic13.Panel1.BackColor = clr : CreatePic13.Panel2.BackColor = clr : CreatePic13.Panel3.BackColor = clr : CreatePic13.Panel4.BackColor = clr
            If PicOptionColor.Text = "14" Then CreatePic14.Panel1.BackColor = clr : CreatePic14.Panel2.BackColor = clr : CreatePic14.Panel3.BackColor = clr : CreatePic14.Panel4.BackColor = clr
            If PicOptionColor.Text = "15" Then CreatePic15.Panel1.BackColor = clr : CreatePic15.Panel2.BackColor = clr : CreatePic15.Panel3.BackColor = clr : CreatePic15.Panel4.BackColor = clr
            If PicOptionColor.Text = "16" Then CreatePic16.Panel1.BackColor = clr : CreatePic16.Panel2.BackColor = clr : CreatePic16.Panel3.BackColor = clr : CreatePic16.Panel4.BackColor = clr
            If PicOptionColor.Text = "17" Then CreatePic17.Panel1.BackColor = clr : CreatePic17.Panel2.BackColor = clr : CreatePic17.Panel3.BackColor = clr : CreatePic17.Panel4.BackColor = clr
            If PicOptionColor.Text = "18" Then CreatePic18.Panel1.BackColor = clr : CreatePic18.Panel2.BackColor = clr : CreatePic18.Panel3.BackColor = clr : CreatePic18.Panel4.BackColor = clr
            If PicOptionColor.Text = "19" Then CreatePic19.Panel1.BackColor = clr : CreatePic19.Panel2.BackColor = clr : CreatePic19.Panel3.BackColor = clr : CreatePic19.Panel4.BackColor = clr
            If PicOptionColor.Text = "20" Then CreatePic20.Panel1.BackColor = clr : CreatePic20.Panel2.BackColor = clr : CreatePic20.Panel3.BackColor = clr : CreatePic20.Panel4.BackColor = clr
            If PicOptionColor.Text = "21" Then CreatePic21.Panel1.BackColor = clr : CreatePic21.Panel2.BackColor = clr : CreatePic21.Panel3.BackColor = clr : CreatePic21.Panel4.BackColor = clr
            If PicOptionColor.Text = "22" Then CreatePic22.Panel1.BackColor = clr : CreatePic22.Panel2.BackColor = clr : CreatePic22.Panel3.BackColor = clr : CreatePic22.Panel4.BackColor = clr
            If PicOptionColor.Text = "23" Then CreatePic23.Panel1.BackColor = clr : CreatePic23.Panel2.BackColor = clr : CreatePic23.Panel3.BackColor = clr : CreatePic23.Panel4.BackColor = clr
            If PicOptionColor.Text = "24" Then CreatePic24.Panel1.BackColor = clr : CreatePic24.Panel2.BackColor = clr : CreatePic24.Panel3.BackColor = clr : CreatePic24.Panel4.BackColor = clr
            If PicOptionColor.Text = "26" Then CreatePic26.Panel1.BackColor = clr : CreatePic26.Panel2.BackColor = clr : CreatePic26.Panel3.BackColor = clr : CreatePic26.Panel4.BackColor = clr
            ' From 27 upward the numbers address named windows instead of numbered CreatePic
            ' windows. Each one is still expected to expose Panel1 to Panel4.
            If PicOptionColor.Text = "27" Then FOOD.Panel1.BackColor = clr : FOOD.Panel2.BackColor = clr : FOOD.Panel3.BackColor = clr : FOOD.Panel4.BackColor = clr
            If PicOptionColor.Text = "28" Then NEWS.Panel1.BackColor = clr : NEWS.Panel2.BackColor = clr : NEWS.Panel3.BackColor = clr : NEWS.Panel4.BackColor = clr
            If PicOptionColor.Text = "29" Then ANIMALS.Panel1.BackColor = clr : ANIMALS.Panel2.BackColor = clr : ANIMALS.Panel3.BackColor = clr : ANIMALS.Panel4.BackColor = clr
            If PicOptionColor.Text = "30" Then Msg.Panel1.BackColor = clr : Msg.Panel2.BackColor = clr : Msg.Panel3.BackColor = clr : Msg.Panel4.BackColor = clr
            If PicOptionColor.Text = "31" Then ViewSelector.Panel1.BackColor = clr : ViewSelector.Panel2.BackColor = clr : ViewSelector.Panel3.BackColor = clr : ViewSelector.Panel4.BackColor = clr
            If PicOptionColor.Text = "32" Then BIBLE.Panel1.BackColor = clr : BIBLE.Panel2.BackColor = clr : BIBLE.Panel3.BackColor = clr : BIBLE.Panel4.BackColor = clr
            If PicOptionColor.Text = "33" Then TimeConfig.Panel1.BackColor = clr : TimeConfig.Panel2.BackColor = clr : TimeConfig.Panel3.BackColor = clr : TimeConfig.Panel4.BackColor = clr
            If PicOptionColor.Text = "34" Then EDUCATION.Panel1.BackColor = clr : EDUCATION.Panel2.BackColor = clr : EDUCATION.Panel3.BackColor = clr : EDUCATION.Panel4.BackColor = clr
            If PicOptionColor.Text = "35" Then SPORTS.Panel1.BackColor = clr : SPORTS.Panel2.BackColor = clr : SPORTS.Panel3.BackColor = clr : SPORTS.Panel4.BackColor = clr
            If PicOptionColor.Text = "36" Then REVERSEPLAYER.Panel1.BackColor = clr : REVERSEPLAYER.Panel2.BackColor = clr : REVERSEPLAYER.Panel3.BackColor = clr : REVERSEPLAYER.Panel4.BackColor = clr
            If PicOptionColor.Text = "37" Then FOWARDPLAYER.Panel1.BackColor = clr : FOWARDPLAYER.Panel2.BackColor = clr : FOWARDPLAYER.Panel3.BackColor = clr : FOWARDPLAYER.Panel4.BackColor = clr
            If PicOptionColor.Text = "38" Then STOPLAYER.Panel1.BackColor = clr : STOPLAYER.Panel2.BackColor = clr : STOPLAYER.Panel3.BackColor = clr : STOPLAYER.Panel4.BackColor = clr
            If PicOptionColor.Text = "39" Then PLAY.Panel1.BackColor = clr : PLAY.Panel2.BackColor = clr : PLAY.Panel3.BackColor = clr : PLAY.Panel4.BackColor = clr
            If PicOptionColor.Text = "40" Then PelneliaRunner.Panel1.BackColor = clr : PelneliaRunner.Panel2.BackColor = clr : PelneliaRunner.Panel3.BackColor = clr : PelneliaRunner.Panel4.BackColor = clr
            If PicOptionColor.Text = "41" Then SocialMedias.Panel1.BackColor = clr : SocialMedias.Panel2.BackColor = clr : SocialMedias.Panel3.BackColor = clr : SocialMedias.Panel4.BackColor = clr
            If PicOptionColor.Text = "42" Then VoiceWidget.Panel1.BackColor = clr : VoiceWidget.Panel2.BackColor = clr : VoiceWidget.Panel3.BackColor = clr : VoiceWidget.Panel4.BackColor = clr
            If PicOptionColor.Text = "43" Then MediaLinksLogo.Panel1.BackColor = clr : MediaLinksLogo.Panel2.BackColor = clr : MediaLinksLogo.Panel3.BackColor = clr : MediaLinksLogo.Panel4.BackColor = clr
            If PicOptionColor.Text = "44" Then AlronexLogo.Panel1.BackColor = clr : AlronexLogo.Panel2.BackColor = clr : AlronexLogo.Panel3.BackColor = clr : AlronexLogo.Panel4.BackColor = clr
            If PicOptionColor.Text = "45" Then LornerixLogo.Panel1.BackColor = clr : LornerixLogo.Panel2.BackColor = clr : LornerixLogo.Panel3.BackColor = clr : LornerixLogo.Panel4.BackColor = clr
            ' 46 is the highest number tested. Any other text, including an empty string or a
            ' padded form such as "01", matches no line, and the call then only consumes a random
            ' colour.
            If PicOptionColor.Text = "46" Then FaceCMLogo.Panel1.BackColor = clr : FaceCMLogo.Panel2.BackColor = clr : FaceCMLogo.Panel3.BackColor = clr : FaceCMLogo.Panel4.BackColor = clr
        Catch ex As Exception
        End Try
    End Sub

End Class
