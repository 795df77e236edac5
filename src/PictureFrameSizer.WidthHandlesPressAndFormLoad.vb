' Gives this form its behaviour. On load it fades itself in, makes black areas see-through, and
' then lets the user drag it by holding the left button anywhere on it. A click on TxtCloser opens
' one of sixteen numbered text windows when the pop-out option is selected, and two click handlers
' start or stop CPlayer.Timer365 depending on two check boxes on CPlayer. A press on
' FrameWidthRChange starts Timer1 and a press on FrameWidthLChange starts Timer3, depending on
' which radio buttons are checked and, for numbered targets, on the number typed in PicOption or
' PicOption2. The only state carried from one event to the next is mPrevPos, which successive
' MouseMove calls share. Each handler wraps its body in an empty Catch, so any failure ends that
' handler silently.
Imports System.Drawing.Drawing2D
Imports System.Threading
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    '' Selections Starts here.

#Region "Selections"
    ''' <summary>
    ''' Runs when the form first loads. The fade loop runs on the UI thread and blocks it with
    ''' Thread.Sleep, so the form takes no input until the loop ends. If any step throws, the empty
    ''' Catch skips everything after it, including the default radio selection at the end.
    ''' </summary>
    Private Sub PictureFrameSizer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' AllowTransparency makes the window layered, which both Opacity and TransparencyKey
            ' rely on. Pixels painted exactly black then show through and do not take clicks.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' Sets a fixed size of 150 by 616 pixels, overriding any size the form had before
            ' Load.
            Me.Size = New Size(150, 616)

            ' Starting at 0 means the form first appears fully transparent.
            Dim fadeVal As Double
            fadeVal = 0

            ' Opacity climbs by 0.1 every 50 ms. Adding 0.1 in floating point drifts slightly
            ' below the exact tenths, so the value after eleven additions is just under 1.1 and
            ' still passes the test. The loop therefore makes twelve passes, with about 600 ms of
            ' sleep in total.
            Do
                Me.Opacity = fadeVal

                ' Refresh repaints at once because the Sleep that follows keeps the message loop
                ' from painting between steps.
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                fadeVal += 0.1

            Loop While fadeVal <= 1.1

            ' Makes the pop-out option the default selection, which TxtCloser_Click needs before
            ' it will open any text window.
            PopOutPicRbtn.Checked = True

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Moves the form while the left button is held. vSplit is how far the pointer has moved since
    ''' mPrevPos, in client coordinates. Example: grab at (10,10) and move 5 px right to (15,10).
    ''' vSplit is (5,0), the form shifts 5 px right, and mPrevPos becomes (10,10) again. Because the
    ''' form moved with the pointer, the next event reports the pointer back near (10,10), so the
    ''' grab point stays fixed under the cursor.
    ''' </summary>
    Private Sub PictureFrameSizer_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            Dim vSplit As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Location += vSplit
                mPrevPos = e.Location - vSplit
            Else
                ' Tracking the pointer while the left button is up means the first drag event
                ' measures from the last position seen before the button went down, not from a
                ' stale point.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

#End Region

    ''Texts Acess Starts here.

#Region "Texts Acess"
    ''' <summary>
    ''' Opens the CreateText window that matches the typed number, but only while PopOutPicRbtn is
    ''' checked. With any other option selected the click does nothing and shows no message.
    ''' </summary>
    Private Sub TxtCloser_Click(sender As Object, e As EventArgs) Handles TxtCloser.Click
        Try

            If PopOutPicRbtn.Checked = True Then
                ' The text is compared with numbers by late-bound conversion. Empty or non-numeric
                ' text gets the range message too. Or evaluates both sides. A value like 2.5 passes
                ' the range check but matches no window, so nothing opens.
                If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 17) Then
                    ' Bilingual message, English then Spanish, joined by a carriage return.
                    MsgBox("Enter Text Number from: 1 - 16" + vbCr + "Entre el Número del Texto desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' The sixteen If blocks are tested one after another rather than as an Else
                    ' chain, but any value matches at most one of them. The text is converted to a
                    ' number, so "07" matches 7 and opens CreateText7.
                    If TxtOption.Text = 1 Then
                        CreateText1.Show()
                    End If
                    If TxtOption.Text = 2 Then
                        CreateText2.Show()
                    End If
                    If TxtOption.Text = 3 Then
                        CreateText3.Show()
                    End If
                    If TxtOption.Text = 4 Then
                        CreateText4.Show()
                    End If
                    If TxtOption.Text = 5 Then
                        CreateText5.Show()
                    End If
                    If TxtOption.Text = 6 Then
                        CreateText6.Show()
                    End If
                    If TxtOption.Text = 7 Then
                        CreateText7.Show()
                    End If
                    If TxtOption.Text = 8 Then
                        CreateText8.Show()
                    End If
                    If TxtOption.Text = 9 Then
                        CreateText9.Show()
                    End If
                    If TxtOption.Text = 10 Then
                        CreateText10.Show()
                    End If
                    If TxtOption.Text = 11 Then
                        CreateText11.Show()
                    End If
                    If TxtOption.Text = 12 Then
                        CreateText12.Show()
                    End If
                    If TxtOption.Text = 13 Then
                        CreateText13.Show()
                    End If
                    If TxtOption.Text = 14 Then
                        CreateText14.Show()
                    End If
                    If TxtOption.Text = 15 Then
                        CreateText15.Show()
                    End If
                    If TxtOption.Text = 16 Then
                        CreateText16.Show()
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts CPlayer.Timer365 when either MainPicTimmingSel or MainPicRandomChk on CPlayer is
    ''' checked; with both cleared the click has no effect. It has no Handles clause, so it runs
    ''' only when attached to an event with AddHandler.
    ''' </summary>
    Private Sub ScanPics_Click(sender As Object, e As EventArgs)
        Try

            ' Or evaluates both CheckState reads, and one checked box is enough to start the
            ' timer.
            If CPlayer.MainPicTimmingSel.CheckState = CheckState.Checked Or CPlayer.MainPicRandomChk.CheckState = CheckState.Checked Then
                CPlayer.Timer365.Start()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stops Timer365 behind the same two-check-box gate as ScanPics_Click. If both boxes are
    ''' cleared while the timer runs, this click leaves it running. It also has no Handles clause.
    ''' </summary>
    Private Sub StopScanPics_Click(sender As Object, e As EventArgs)
        Try

            If CPlayer.MainPicTimmingSel.CheckState = CheckState.Checked Or CPlayer.MainPicRandomChk.CheckState = CheckState.Checked Then
                CPlayer.Timer365.Stop()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts Timer1 when FrameWidthRChange is pressed. The radio-button blocks are independent
    ''' Ifs, so every checked option in the list is tested. MainControlRbtn and FlashPicRbtn start
    ''' the timer with no number at all, while the other options need a valid number first.
    ''' </summary>
    Private Sub FrameWidthRChange_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameWidthRChange.MouseDown
        Try
            ' These options have no numbered target, so they start Timer1 straight away.
            If MainControlRbtn.Checked = True Then
                Timer1.Start()
            End If
            If FlashPicRbtn.Checked = True Then
                Timer1.Start()
            End If

            ' Each numbered option first checks its range, then every whole number in range starts
            ' the same Timer1. Here the number only gates the start. Non-numeric or empty text
            ' gets the range message, so nothing starts.
            If MainPlayListsRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Playlist from: 1 - 8" + vbCr + "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer1.Start()
                    End If
                End If
            End If

            ' The players-view option reads PicOption2, not PicOption, and accepts 1 to 8. For
            ' example, "9" fails the >= 9 test and shows the message, while "8" starts Timer1.
            If MainPlayersViewRbtn.Checked = True Then
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then
                    MsgBox("Enter the Players Video Screen from: 1 - 8" + vbCr + "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption2.Text = 1 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 2 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 3 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 4 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 5 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 6 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 7 Then
                        Timer1.Start()
                    End If
                    If PicOption2.Text = 8 Then
                        Timer1.Start()
                    End If
                End If
            End If

            ' MainPicRbtn and ExtPicRbtn both read PicOption and use the same 1 to 8 range and the
            ' same picture-frame message, so their two blocks behave the same.
            If MainPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + vbCr + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer1.Start()
                    End If
                End If
            End If
            If ExtPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + vbCr + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer1.Start()
                    End If
                End If
            End If
            ' The pop-out option allows sixteen frames. The >= 17 test rejects 17 and above, and <
            ' 1 rejects zero and negatives, so "0" and "17" both show the 1 - 16 message.
            If PopOutPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    MsgBox("Enter Picture Frame from: 1 - 16" + vbCr + "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 9 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 10 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 11 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 12 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 13 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 14 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 15 Then
                        Timer1.Start()
                    End If
                    If PicOption.Text = 16 Then
                        Timer1.Start()
                    End If
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Mirrors FrameWidthRChange_MouseDown for the left control. The same options, ranges and text
    ''' boxes decide whether anything starts, but the timer started is Timer3 instead of Timer1.
    ''' </summary>
    Private Sub FrameWidthLChange_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameWidthLChange.MouseDown
        Try
            If MainControlRbtn.Checked = True Then
                Timer3.Start()
            End If
            If FlashPicRbtn.Checked = True Then
                Timer3.Start()
            End If

            ' The playlist option also reads PicOption, the same box the picture-frame options
            ' use, so one typed number serves whichever of these options is checked.
            If MainPlayListsRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Playlist from: 1 - 8" + vbCr + "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer3.Start()
                    End If
                End If
            End If

            ' As on the right-hand control, the players-view option alone reads PicOption2.
            If MainPlayersViewRbtn.Checked = True Then
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then
                    MsgBox("Enter Players Viewer from: 1 - 8" + vbCr + "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption2.Text = 1 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 2 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 3 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 4 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 5 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 6 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 7 Then
                        Timer3.Start()
                    End If
                    If PicOption2.Text = 8 Then
                        Timer3.Start()
                    End If
                End If
            End If

            If MainPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + vbCr + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer3.Start()
                    End If
                End If
            End If
            If ExtPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + vbCr + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer3.Start()
                    End If
                End If
            End If
            ' Only this option accepts 9 to 16; the numbered options above stop at 8.
            If PopOutPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    MsgBox("Enter Picture Frame from: 1 - 16" + vbCr + "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 2 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 3 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 4 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 5 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 6 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 7 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 8 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 9 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 10 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 11 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 12 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 13 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 14 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 15 Then
                        Timer3.Start()
                    End If
                    If PicOption.Text = 16 Then
                        Timer3.Start()
                    End If
                End If
            End If


        Catch ex As Exception
        End Try

    End Sub

#End Region

    ''Texts Acess Ends Here


End Class
