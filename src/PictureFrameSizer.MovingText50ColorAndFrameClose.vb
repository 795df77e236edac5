' Drives a draggable, fading form that acts on other forms by number. A random draw from 1 to 50
' picks a fore color for CreatePic1's MovingText50 and is shown on the Menu form's rlab1 label.
' The close button hides or closes the frame numbered in PicOption, with the target set chosen by
' which radio button is checked, and typing in ChngPoPoutTxt copies its text into the text form
' numbered in TxtOption. Dragging the panel moves the form around the shared mPrevPos anchor,
' closing fades it out, and key presses go to CPlayer. Option Compare Text makes string
' comparisons ignore case, while comparing a Text value with a number converts the text to Double.
Option Compare Text
Imports System.Threading
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the drag anchor in Panel1 coordinates for Panel1_MouseMove; while the left button is
    ''' held it keeps the same value, so it stays the point where the drag began.
    ''' </summary>
    Public mPrevPos As Point

    ''' <summary>
    ''' Writes the draw to Menu.rlab1 and then reads the label back to choose the color, so the
    ''' label text is both the display and the selector. Entries 27 to 49 repeat 24 down to 2 in
    ''' reverse and 26 repeats Black, so most colors get two chances in 50, while MidnightBlue (25)
    ''' and LightGoldenrodYellow (50) get one.
    ''' </summary>
    Sub automcolortxt50()
        ' The bare Catch swallows any exception, such as one raised while reaching Menu or
        ' CreatePic1, so the color just stays as it was and no message appears.
        Try
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound of 51 is exclusive, so values run from 1 to 50; assigning the
            ' Integer to Text stores its digits, so a draw of 7 is stored as "7" and matched by
            ' the chain below.
            My.Forms.Menu.rlab1.Text = r.Next(1, 51)
            ' Each branch reads the label text again; a draw of 27 fails 26 tests before it
            ' reaches DimGray, the same color that 24 gives.
            If My.Forms.Menu.rlab1.Text = "1" Then
                CreatePic1.MovingText50.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "2" Then
                CreatePic1.MovingText50.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "3" Then
                CreatePic1.MovingText50.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "4" Then
                CreatePic1.MovingText50.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "5" Then
                CreatePic1.MovingText50.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "6" Then
                CreatePic1.MovingText50.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "7" Then
                CreatePic1.MovingText50.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "8" Then
                CreatePic1.MovingText50.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "9" Then
                CreatePic1.MovingText50.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "10" Then
                CreatePic1.MovingText50.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "11" Then
                CreatePic1.MovingText50.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "12" Then
                CreatePic1.MovingText50.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "13" Then
                CreatePic1.MovingText50.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "14" Then
                CreatePic1.MovingText50.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "15" Then
                CreatePic1.MovingText50.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "16" Then
                CreatePic1.MovingText50.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "17" Then
                CreatePic1.MovingText50.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "18" Then
                CreatePic1.MovingText50.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "19" Then
                CreatePic1.MovingText50.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "20" Then
                CreatePic1.MovingText50.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "21" Then
                CreatePic1.MovingText50.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "22" Then
                CreatePic1.MovingText50.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "23" Then
                CreatePic1.MovingText50.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "24" Then
                CreatePic1.MovingText50.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "25" Then
                CreatePic1.MovingText50.ForeColor = Color.MidnightBlue
            ElseIf My.Forms.Menu.rlab1.Text = "26" Then
                CreatePic1.MovingText50.ForeColor = Color.Black
            ElseIf My.Forms.Menu.rlab1.Text = "27" Then
                CreatePic1.MovingText50.ForeColor = Color.DimGray
            ElseIf My.Forms.Menu.rlab1.Text = "28" Then
                CreatePic1.MovingText50.ForeColor = Color.Olive
            ElseIf My.Forms.Menu.rlab1.Text = "29" Then
                CreatePic1.MovingText50.ForeColor = Color.MediumVioletRed
            ElseIf My.Forms.Menu.rlab1.Text = "30" Then
                CreatePic1.MovingText50.ForeColor = Color.Turquoise
            ElseIf My.Forms.Menu.rlab1.Text = "31" Then
                CreatePic1.MovingText50.ForeColor = Color.MediumTurquoise
            ElseIf My.Forms.Menu.rlab1.Text = "32" Then
                CreatePic1.MovingText50.ForeColor = Color.PeachPuff
            ElseIf My.Forms.Menu.rlab1.Text = "33" Then
                CreatePic1.MovingText50.ForeColor = Color.Tan
            ElseIf My.Forms.Menu.rlab1.Text = "34" Then
                CreatePic1.MovingText50.ForeColor = Color.Silver
            ElseIf My.Forms.Menu.rlab1.Text = "35" Then
                CreatePic1.MovingText50.ForeColor = Color.Navy
            ElseIf My.Forms.Menu.rlab1.Text = "36" Then
                CreatePic1.MovingText50.ForeColor = Color.Pink
            ElseIf My.Forms.Menu.rlab1.Text = "37" Then
                CreatePic1.MovingText50.ForeColor = Color.Orange
            ElseIf My.Forms.Menu.rlab1.Text = "38" Then
                CreatePic1.MovingText50.ForeColor = Color.Green
            ElseIf My.Forms.Menu.rlab1.Text = "39" Then
                CreatePic1.MovingText50.ForeColor = Color.Violet
            ElseIf My.Forms.Menu.rlab1.Text = "40" Then
                CreatePic1.MovingText50.ForeColor = Color.Yellow
            ElseIf My.Forms.Menu.rlab1.Text = "41" Then
                CreatePic1.MovingText50.ForeColor = Color.Red
            ElseIf My.Forms.Menu.rlab1.Text = "42" Then
                CreatePic1.MovingText50.ForeColor = Color.White
            ElseIf My.Forms.Menu.rlab1.Text = "43" Then
                CreatePic1.MovingText50.ForeColor = Color.Coral
            ElseIf My.Forms.Menu.rlab1.Text = "44" Then
                CreatePic1.MovingText50.ForeColor = Color.Brown
            ElseIf My.Forms.Menu.rlab1.Text = "45" Then
                CreatePic1.MovingText50.ForeColor = Color.Blue
            ElseIf My.Forms.Menu.rlab1.Text = "46" Then
                CreatePic1.MovingText50.ForeColor = Color.Maroon
            ElseIf My.Forms.Menu.rlab1.Text = "47" Then
                CreatePic1.MovingText50.ForeColor = Color.Aqua
            ElseIf My.Forms.Menu.rlab1.Text = "48" Then
                CreatePic1.MovingText50.ForeColor = Color.DarkKhaki
            ElseIf My.Forms.Menu.rlab1.Text = "49" Then
                CreatePic1.MovingText50.ForeColor = Color.Lavender
            ElseIf My.Forms.Menu.rlab1.Text = "50" Then
                ' With no Else, label text outside "1" to "50" matches nothing and leaves the fore
                ' color unchanged.
                CreatePic1.MovingText50.ForeColor = Color.LightGoldenrodYellow
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each radio button has its own If block with its own range check, so if more than one were
    ''' checked, each block would act on the same PicOption number.
    ''' </summary>
    Private Sub PicCloser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicCloser.Click
        Try
            ' Main frames are the eight DjPicbox controls on CPlayer; they are hidden rather than
            ' closed, so they can be shown again later.
            If MainPicRbtn.Checked = True Then
                ' PicOption.Text is converted to Double for these comparisons. Empty or
                ' non-numeric text gets the range message too, so nothing hides. Or evaluates both
                ' sides, so the text is converted twice.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    ' Chr(13) is a carriage return, which puts the English and Spanish lines on
                    ' separate rows of the message box.
                    MsgBox("Enter Picture Frame from: 1 - 8" & Chr(13) & "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' OrElse skips the range test when IsNumeric fails, so text like "abc" is
                    ' never converted here. A fraction passes the range test: "2.5" is at least 1
                    ' and below 9 but equals none of 1 to 8, so nothing is hidden and no message
                    ' appears. "3" becomes 3.0 and hides only DjPicbox3; the other seven tests
                    ' still run because none of them is ElseIf.
                    If PicOption.Text = 1 Then
                        CPlayer.DjPicbox1.Hide()
                    End If
                    If PicOption.Text = 2 Then
                        CPlayer.DjPicbox2.Hide()
                    End If
                    If PicOption.Text = 3 Then
                        CPlayer.DjPicbox3.Hide()
                    End If
                    If PicOption.Text = 4 Then
                        CPlayer.DjPicbox4.Hide()
                    End If
                    If PicOption.Text = 5 Then
                        CPlayer.DjPicbox5.Hide()
                    End If
                    If PicOption.Text = 6 Then
                        CPlayer.DjPicbox6.Hide()
                    End If
                    If PicOption.Text = 7 Then
                        CPlayer.DjPicbox7.Hide()
                    End If
                    If PicOption.Text = 8 Then
                        CPlayer.DjPicbox8.Hide()
                    End If
                End If
            End If
            ' External frames follow the same 1 to 8 rule but act on Screener's Pic1 to Pic8
            ' controls.
            If ExtPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & Chr(13) & "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Screener.Pic1.Hide()
                    End If
                    If PicOption.Text = 2 Then
                        Screener.Pic2.Hide()
                    End If
                    If PicOption.Text = 3 Then
                        Screener.Pic3.Hide()
                    End If
                    If PicOption.Text = 4 Then
                        Screener.Pic4.Hide()
                    End If
                    If PicOption.Text = 5 Then
                        Screener.Pic5.Hide()
                    End If
                    If PicOption.Text = 6 Then
                        Screener.Pic6.Hide()
                    End If
                    If PicOption.Text = 7 Then
                        Screener.Pic7.Hide()
                    End If
                    If PicOption.Text = 8 Then
                        Screener.Pic8.Hide()
                    End If
                End If
            End If
            If PopOutPicRbtn.Checked = True Then
                ' Pop-out frames accept 1 to 16 because sixteen forms are covered, and here each
                ' one is closed instead of hidden.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    MsgBox("Enter Picture Frame from: 1 - 16" & Chr(13) & "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        CreatePic1.Close()
                    End If
                    If PicOption.Text = 2 Then
                        CreatePic2.Close()
                    End If
                    If PicOption.Text = 3 Then
                        CreatePic3.Close()
                    End If
                    If PicOption.Text = 4 Then
                        CreatePic4.Close()
                    End If
                    If PicOption.Text = 5 Then
                        CreatePic5.Close()
                    End If
                    If PicOption.Text = 6 Then
                        CreatePic6.Close()
                    End If
                    If PicOption.Text = 7 Then
                        CreatePic7.Close()
                    End If
                    If PicOption.Text = 8 Then
                        CreatePic8.Close()
                    End If
                    If PicOption.Text = 9 Then
                        CreatePic9.Close()
                    End If
                    If PicOption.Text = 10 Then
                        ' Slot 10 closes PLAYLISTCOLOR rather than a CreatePic form.
                        PLAYLISTCOLOR.Close()
                    End If
                    If PicOption.Text = 11 Then
                        CreatePic11.Close()
                    End If
                    If PicOption.Text = 12 Then
                        CreatePic12.Close()
                    End If
                    If PicOption.Text = 13 Then
                        CreatePic13.Close()
                    End If
                    If PicOption.Text = 14 Then
                        CreatePic14.Close()
                    End If
                    If PicOption.Text = 15 Then
                        CreatePic15.Close()
                    End If
                    If PicOption.Text = 16 Then
                        CreatePic16.Close()
                    End If
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change to ChngPoPoutTxt, so each keystroke copies the whole current text into
    ''' Text1 of the CreateText form picked by TxtOption, keeping that form in step while the user
    ''' types. While PopOutTxtRbtn is unchecked nothing is copied, and earlier edits reach the
    ''' target only on the next change after it is checked.
    ''' </summary>
    Private Sub ChngPoPoutTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngPoPoutTxt.TextChanged
        Try
            If PopOutTxtRbtn.Checked = True Then
                ' Empty or non-numeric TxtOption text gets the range message too, so the typed
                ' text is dropped with a message.
                If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 17) Then
                    MsgBox("Enter Text to change from: 1 - 16" & Chr(13) & "Entre el Texto a cambiar desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' Uses the same number rule as the frame closer: "4" updates only CreateText4,
                    ' while "4.5" passes the range test but matches no slot. An invalid TxtOption
                    ' brings the message back on each further keystroke.
                    If TxtOption.Text = 1 Then
                        CreateText1.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 2 Then
                        CreateText2.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 3 Then
                        CreateText3.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 4 Then
                        CreateText4.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 5 Then
                        CreateText5.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 6 Then
                        CreateText6.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 7 Then
                        CreateText7.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 8 Then
                        CreateText8.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 9 Then
                        CreateText9.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 10 Then
                        CreateText10.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 11 Then
                        CreateText11.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 12 Then
                        CreateText12.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 13 Then
                        CreateText13.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 14 Then
                        CreateText14.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 15 Then
                        CreateText15.Text1.Text = ChngPoPoutTxt.Text
                    End If
                    If TxtOption.Text = 16 Then
                        CreateText16.Text1.Text = ChngPoPoutTxt.Text
                    End If
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only when attached with AddHandler.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' Delta is how far the cursor has moved from the anchor, with both points in Panel1
            ' coordinates; for example, an anchor of (10,10) and a cursor at (15,12) give a Delta
            ' of (5,2).
            Dim Delta As Size = New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
                ' Moving the form by Delta carries the panel along with the cursor: the form
                ' shifts by (5,2), and the cursor is back over the anchor point inside the panel.
                Me.Location = (Me.Location + Delta)
                ' e.Location minus Delta works out to the old mPrevPos, so the anchor stays fixed
                ' for the whole drag: (15,12) minus (5,2) gives (10,10) again.
                mPrevPos = (e.Location - Delta)
            Else
                ' With the left button up, the anchor follows the cursor, so the point under the
                ' cursor when the button is pressed becomes the grab point.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub PictureFrameSizer_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The loop runs nine steps, from 0.90 down to 0.10, for about 450 ms on the UI thread.
            ' Sleep keeps the message loop from painting, which is why Refresh is needed at each
            ' step. The close is never cancelled, so the form goes away after the last step.
            Dim i As Integer
            ' Fades out from 0.90 to 0.10
            For i = 90 To 10 Step -10
                ' Incrementally decreases the opacity of the form
                Opacity = i / 100
                ' Refresh the form, display the change
                Refresh()
                ' Slow down the fade, pleasing to the eye
                Thread.Sleep(50)
            Next i
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Key presses on this form are passed to CPlayer.keydwnRoutine so the same key handling
    ''' applies here, and any exception it throws is swallowed.
    ''' </summary>
    Private Sub PictureFrameSizer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception

        End Try
    End Sub

End Class
