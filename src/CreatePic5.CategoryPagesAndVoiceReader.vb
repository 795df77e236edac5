' Switches the form's main area between four category panels and lets the user drag the window or
' hear typed text spoken. Each switching handler first checks
' `NetworkInterface.GetIsNetworkAvailable`. On success it hides and undocks the web preview, media
' player, speech module, file explorer and PDF viewer, then leaves exactly one `CategorySelection`
' panel visible with `DockStyle.Fill`; otherwise it shows a connectivity message. Three handlers
' play a blocking fade of this form and `CreatePic12` before switching. The mouse-move handlers
' share the `mPrevPos` field to drag the window, and every handler discards any exception in an
' empty `Catch`.
Imports WMPLib
Imports System.Net.NetworkInformation
Imports System.Security.Permissions
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fades this form and `CreatePic12` out, fades this form back in, hides `CreatePic12`, and
    ''' then shows `CategorySelection3` as the only filled panel. The `Sleep` calls run on the UI
    ''' thread, so the form accepts no input for roughly one and a half seconds.
    ''' </summary>
    Private Sub PreviousCat3_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim i As Integer

            ' `i` takes nine values, 90, 80 … 10, so the opacity steps from 0.9 down to 0.1 with a
            ' 50 ms pause after each; `Refresh` is needed because `Sleep` blocks the message loop
            ' and nothing would repaint otherwise.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                CreatePic12.Opacity = i / 100
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

            ' A `Double` counter is used so the opacity can rise in tenths from 0; repeated
            ' addition of 0.1 builds up rounding error, so the final step may land slightly above
            ' 1, which `Form.Opacity` clamps to 1.
            Dim g As Double
            For g = 0 To 1.1 Step 0.1
                Me.Opacity = g
                Me.Refresh()

                System.Threading.Thread.Sleep(100)
            Next
            ' `Form.Opacity` clamps any value above 1, so 100 simply leaves the form fully opaque
            ' after the fade-in.
            Me.Opacity = 100
            ' `CreatePic12` was left at 0.1 opacity by the first loop and is now hidden outright.
            CreatePic12.Visible = False

            ' `GetIsNetworkAvailable` is true when any non-loopback, non-tunnel interface is up;
            ' it does not prove that the Internet itself is reachable.
            If NetworkInterface.GetIsNetworkAvailable() Then
                ' Every other view is hidden and set to `DockStyle.None`, so the one panel given
                ' `DockStyle.Fill` below is the only docked control that fills the area.
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
                CategorySelection2.Visible = False

                ' `CategorySelection3` ends as the single visible, filled panel in this handler.
                CategorySelection3.Visible = True
                CategorySelection3.Dock = DockStyle.Fill
                CategorySelection3.Visible = True

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None
                CategorySelection4.Visible = False

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None
                CategorySelection.Visible = False

            Else
                ' `Chr(13)` is a carriage return that splits the message over two lines; the
                ' panels are left exactly as they were before the click.
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same fade-out, fade-in and network check as `PreviousCat3_Click`, but ends with
    ''' `CategorySelection4` as the visible filled panel.
    ''' </summary>
    Private Sub NextCat3_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim i As Integer

            ' Nine steps from 0.9 to 0.1 at 50 ms each, fading this form and `CreatePic12`
            ' together.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                CreatePic12.Opacity = i / 100
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

            Dim g As Double
            ' The fade-in ramps only this form, 100 ms per step; `CreatePic12` stays at 0.1 until
            ' it is hidden.
            For g = 0 To 1.1 Step 0.1
                Me.Opacity = g
                Me.Refresh()

                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            CreatePic12.Visible = False

            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
                CategorySelection2.Visible = False

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None
                CategorySelection3.Visible = False

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None
                CategorySelection.Visible = False

                ' `CategorySelection4` is shown last, after the other three category panels have
                ' been undocked.
                CategorySelection4.Visible = True
                CategorySelection4.Dock = DockStyle.Fill
                CategorySelection4.Visible = True
            Else
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the fade sequence and network check, then shows the first `CategorySelection` panel;
    ''' as a `Paint` handler it would run the whole blocking animation each time it is raised.
    ''' </summary>
    Private Sub TableLayoutPanel13_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)
        Try
            Dim i As Integer

            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                CreatePic12.Opacity = i / 100
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

            Dim g As Double
            For g = 0 To 1.1 Step 0.1
                Me.Opacity = g
                Me.Refresh()

                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            CreatePic12.Visible = False

            ' Same availability test as the other switching handlers; on failure no panel changes.
            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
                CategorySelection2.Visible = False

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None
                CategorySelection3.Visible = False

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None
                CategorySelection4.Visible = False

                ' The first category panel becomes the filled one, with panels 2 to 4 hidden
                ' above.
                CategorySelection.Visible = True
                CategorySelection.Dock = DockStyle.Fill
                CategorySelection.Visible = True
            Else
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After a bilingual Yes/No confirmation, reads the contents of `NewsReadertxt` aloud through
    ''' the `SAPI.SpVoice` COM object; `Speak` with no flags is synchronous, so the form freezes
    ''' until speech ends, as the prompt warns.
    ''' </summary>
    Private Sub ReadTextInReader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadTextInReader.Click
        Try
            If (MessageBox.Show("Voice Reader" & vbCr & _
                                     "This may take a couple of minutes and will Pause everything until the Lecture is Complete.  Would you like to continue?" & vbCr & vbCr & _
                                     "Lector de Voz" & vbCr & _
                                     "Esto podría tardar unos minutos y Pausará Todo hasta Terminado la Lectura.  ¿Desea Continuar?", _
                                     "Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                     Windows.Forms.DialogResult.Yes) Then
                ' Declared without a type, so `SPeech` is `Object` and the `Speak` call is
                ' resolved late-bound at run time.
                Dim SPeech
                Dim textToRead As String
                ' Only a completely empty box is rejected; text made only of spaces passes and is
                ' handed to the voice.
                If NewsReadertxt.Text = "" Then
                    MsgBox("Enter Text to Read")
                    Exit Sub
                End If
                Try
                    ' The text is lowercased before speaking; a failure to create the COM object
                    ' or to speak falls into the inner `Catch` with no message.
                    textToRead = NewsReadertxt.Text.ToLower
                    SPeech = CreateObject("SAPI.spvoice")
                    SPeech.Speak(textToRead)
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties the reader text box so the next `ReadTextInReader` click will hit the empty-text
    ''' check.
    ''' </summary>
    Private Sub TextReaderClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextReaderClear.Click
        Try
            NewsReadertxt.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the speech module sets the `MaxWebPreviewSrn` check box on `PelneliaSelect`
    ''' to `Checked`; if it is already checked, setting it again changes nothing.
    ''' </summary>
    Private Sub SpeechModule_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SpeechModule.MouseDoubleClick
        Try
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drags the whole form while the left button is held over the speech module, using `mPrevPos`,
    ''' which is shared with the other mouse-move handlers below. For example, with `mPrevPos` at
    ''' (10,10) and the mouse at (15,12), the delta is (5,2), the form moves 5 right and 2 down, and
    ''' `mPrevPos` stays at (10,10).
    ''' </summary>
    Private Sub SpeechModule_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SpeechModule.MouseMove
        Try
            Dim tDelta As Size
            ' The delta is measured in the raising control's own coordinates, between the current
            ' point and the stored grab point.
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                ' `e.Location - tDelta` equals the old `mPrevPos`, so the grab point stays fixed;
                ' once the form has moved, the cursor lies over that point again.
                mPrevPos = e.Location - tDelta
            Else
                ' With no left button down, `mPrevPos` just follows the cursor, so a later drag
                ' starts from where the button was pressed.
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic as the speech module handler, applied to `CategorySelection2`, and it
    ''' updates the shared `mPrevPos`.
    ''' </summary>
    Private Sub CategorySelection2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim tDelta As Size
            ' Delta from the last stored point; with the button up it becomes the new grab point.
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic for `CategorySelection3`, sharing `mPrevPos` with the other drag handlers.
    ''' </summary>
    Private Sub CategorySelection3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim tDelta As Size
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic for `CategorySelection4`; the form moves by the cursor's offset from the
    ''' grab point.
    ''' </summary>
    Private Sub CategorySelection4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim tDelta As Size
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drag handler wired to `TableLayoutPanel11.MouseMove`, using the same grab-point arithmetic
    ''' as the speech module handler.
    ''' </summary>
    Private Sub TableLayoutPanel11_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel11.MouseMove
        Try
            Dim tDelta As Size
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic for `TableLayoutPanel15`, with shared `mPrevPos` state.
    ''' </summary>
    Private Sub TableLayoutPanel15_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim tDelta As Size
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic for `TableLayoutPanel17`, with shared `mPrevPos` state.
    ''' </summary>
    Private Sub TableLayoutPanel17_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim tDelta As Size
            tDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + tDelta
                mPrevPos = e.Location - tDelta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Switches straight to `CategorySelection3` with no fade, after the same network check used by
    ''' the animated handlers.
    ''' </summary>
    Private Sub NextCat2_Click_1(sender As System.Object, e As System.EventArgs)
        Try
            If NetworkInterface.GetIsNetworkAvailable() Then
                ' The five non-category views are hidden and undocked first, so only the category
                ' panel set to `Fill` remains docked.
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                SpeechModule.Visible = False
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                ' `CategorySelection3` is filled while the other three category panels are
                ' undocked below it; all of this happens in one handler, so the order does not
                ' create a visible overlap.
                CategorySelection3.Visible = True
                CategorySelection3.Dock = DockStyle.Fill

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
            Else
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Switches straight to `CategorySelection4` with no fade, unless no network interface is up.
    ''' </summary>
    Private Sub NextCat3_Click_1(sender As System.Object, e As System.EventArgs)
        Try
            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None


                ' `CategorySelection4` is docked last, after panels 1 to 3 are hidden.
                CategorySelection4.Visible = True
                CategorySelection4.Dock = DockStyle.Fill
            Else
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Performs the same switch to `CategorySelection3` as `NextCat2_Click_1`, from a `Paint`
    ''' handler, so it repeats on every repaint it is attached to.
    ''' </summary>
    Private Sub PreviousCat3_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)
        Try
            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                SpeechModule.Visible = False
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection3.Visible = True
                CategorySelection3.Dock = DockStyle.Fill

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
            Else
                ' On no network the panels stay as they were and `Me.Visible` is set to `True`.
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Switches straight to `CategorySelection2`, hiding and undocking every other view and
    ''' category panel.
    ''' </summary>
    Private Sub PreviousCat2_Click_1(sender As System.Object, e As System.EventArgs)
        Try
            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                SpeechModule.Visible = False
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                ' `CategorySelection2` is the single filled panel after this handler runs.
                CategorySelection2.Visible = True
                CategorySelection2.Dock = DockStyle.Fill
            Else
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Wired to `PreviousCat.Click`; it returns to the first `CategorySelection` panel without
    ''' animation, after the network check.
    ''' </summary>
    Private Sub PreviousCat_Click_1(sender As System.Object, e As System.EventArgs) Handles PreviousCat.Click
        Try

            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                SpeechModule.Visible = False
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection3.Visible = False
                CategorySelection3.Dock = DockStyle.None

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None

                ' `CategorySelection` is filled here while panels 2 to 4 are set to `None`.
                CategorySelection.Visible = True
                CategorySelection.Dock = DockStyle.Fill

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
            Else
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Shows `CategorySelection3` without animation, just like `NextCat2_Click_1`.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs)
        Try
            If NetworkInterface.GetIsNetworkAvailable() Then
                WebPreviewDisplay.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False
                SpeechModule.Dock = DockStyle.None
                SpeechModule.Visible = False
                PelneliaFileExplorer.Visible = False
                PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False
                PDFdocumentViewer.Dock = DockStyle.None

                CategorySelection3.Visible = True
                CategorySelection3.Dock = DockStyle.Fill

                CategorySelection4.Visible = False
                CategorySelection4.Dock = DockStyle.None

                CategorySelection.Visible = False
                CategorySelection.Dock = DockStyle.None

                CategorySelection2.Visible = False
                CategorySelection2.Dock = DockStyle.None
            Else
                ' The message box is modal, so the handler waits until it is dismissed before
                ' setting `Me.Visible`.
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If
        Catch ex As Exception

        End Try


    End Sub


End Class
