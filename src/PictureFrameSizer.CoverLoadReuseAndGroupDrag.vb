' Handles a set of clicks and mouse moves on this form. One click shows every picture panel,
' moving text and rich text box on CreatePic1. Another resets the opacity of the CreatePic,
' CreateText and PLAYLISTCOLOR forms and then restores each visible one to a normal window. The
' group boxes act as drag handles that move the whole form, and every drag handler reads and
' writes the one field mPrevPos. Three radio-button handlers clear the same three options when
' their own button becomes checked. Every handler swallows its exceptions, so a failure part way
' through leaves the later steps undone with no message.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the front-layer controls of CreatePic1 visible: fifty picture panels, then fifty
    ''' moving texts, then ten rich text boxes. Nothing is loaded or moved here; only Visible
    ''' changes.
    ''' </summary>
    Private Sub LoadFrontPicsTxts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadFrontPicsTxts.Click


        ' All 110 assignments share one Try. If one of them throws, for example on picpanel20,
        ' then panels 21 to 50, all the moving texts and all the rich text boxes stay as they
        ' were, and the empty Catch hides the failure.
        Try
            CreatePic1.picpanel1.Visible = True
            CreatePic1.picpanel2.Visible = True
            CreatePic1.picpanel3.Visible = True
            CreatePic1.picpanel4.Visible = True
            CreatePic1.picpanel5.Visible = True
            CreatePic1.picpanel6.Visible = True
            CreatePic1.picpanel7.Visible = True
            CreatePic1.picpanel8.Visible = True
            CreatePic1.picpanel9.Visible = True
            CreatePic1.picpanel10.Visible = True
            CreatePic1.picpanel11.Visible = True
            CreatePic1.picpanel12.Visible = True
            CreatePic1.picpanel13.Visible = True
            CreatePic1.picpanel14.Visible = True
            CreatePic1.picpanel15.Visible = True
            CreatePic1.picpanel16.Visible = True
            CreatePic1.picpanel17.Visible = True
            CreatePic1.picpanel18.Visible = True
            CreatePic1.picpanel19.Visible = True
            CreatePic1.picpanel20.Visible = True
            CreatePic1.picpanel21.Visible = True
            CreatePic1.picpanel22.Visible = True
            CreatePic1.picpanel23.Visible = True
            CreatePic1.picpanel24.Visible = True
            CreatePic1.picpanel25.Visible = True
            CreatePic1.picpanel26.Visible = True
            CreatePic1.picpanel27.Visible = True
            CreatePic1.picpanel28.Visible = True
            CreatePic1.picpanel29.Visible = True
            CreatePic1.picpanel30.Visible = True
            CreatePic1.picpanel31.Visible = True
            CreatePic1.picpanel32.Visible = True
            CreatePic1.picpanel33.Visible = True
            CreatePic1.picpanel34.Visible = True
            CreatePic1.picpanel35.Visible = True
            CreatePic1.picpanel36.Visible = True
            CreatePic1.picpanel37.Visible = True
            CreatePic1.picpanel38.Visible = True
            CreatePic1.picpanel39.Visible = True
            CreatePic1.picpanel40.Visible = True
            CreatePic1.picpanel41.Visible = True
            CreatePic1.picpanel42.Visible = True
            CreatePic1.picpanel43.Visible = True
            CreatePic1.picpanel44.Visible = True
            CreatePic1.picpanel45.Visible = True
            CreatePic1.picpanel46.Visible = True
            CreatePic1.picpanel47.Visible = True
            CreatePic1.picpanel48.Visible = True
            CreatePic1.picpanel49.Visible = True
            CreatePic1.picpanel50.Visible = True

            ' The texts are shown only after all fifty panels succeed, so any change to this order
            ' changes which controls stay hidden when an earlier one fails.
            CreatePic1.MovingText1.Visible = True
            CreatePic1.MovingText2.Visible = True
            CreatePic1.MovingText3.Visible = True
            CreatePic1.MovingText4.Visible = True
            CreatePic1.MovingText5.Visible = True
            CreatePic1.MovingText6.Visible = True
            CreatePic1.MovingText7.Visible = True
            CreatePic1.MovingText8.Visible = True
            CreatePic1.MovingText9.Visible = True
            CreatePic1.MovingText10.Visible = True
            CreatePic1.MovingText11.Visible = True
            CreatePic1.MovingText12.Visible = True
            CreatePic1.MovingText13.Visible = True
            CreatePic1.MovingText14.Visible = True
            CreatePic1.MovingText15.Visible = True
            CreatePic1.MovingText16.Visible = True
            CreatePic1.MovingText17.Visible = True
            CreatePic1.MovingText18.Visible = True
            CreatePic1.MovingText19.Visible = True
            CreatePic1.MovingText20.Visible = True
            CreatePic1.MovingText21.Visible = True
            CreatePic1.MovingText22.Visible = True
            CreatePic1.MovingText23.Visible = True
            CreatePic1.MovingText24.Visible = True
            CreatePic1.MovingText25.Visible = True
            CreatePic1.MovingText26.Visible = True
            CreatePic1.MovingText27.Visible = True
            CreatePic1.MovingText28.Visible = True
            CreatePic1.MovingText29.Visible = True
            CreatePic1.MovingText30.Visible = True
            CreatePic1.MovingText31.Visible = True
            CreatePic1.MovingText32.Visible = True
            CreatePic1.MovingText33.Visible = True
            CreatePic1.MovingText34.Visible = True
            CreatePic1.MovingText35.Visible = True
            CreatePic1.MovingText36.Visible = True
            CreatePic1.MovingText37.Visible = True
            CreatePic1.MovingText38.Visible = True
            CreatePic1.MovingText39.Visible = True
            CreatePic1.MovingText40.Visible = True
            CreatePic1.MovingText41.Visible = True
            CreatePic1.MovingText42.Visible = True
            CreatePic1.MovingText43.Visible = True
            CreatePic1.MovingText44.Visible = True
            CreatePic1.MovingText45.Visible = True
            CreatePic1.MovingText46.Visible = True
            CreatePic1.MovingText47.Visible = True
            CreatePic1.MovingText48.Visible = True
            CreatePic1.MovingText49.Visible = True
            CreatePic1.MovingText50.Visible = True

            CreatePic1.CreateRichTextBox1.Visible = True
            CreatePic1.CreateRichTextBox2.Visible = True
            CreatePic1.CreateRichTextBox3.Visible = True
            CreatePic1.CreateRichTextBox4.Visible = True
            CreatePic1.CreateRichTextBox5.Visible = True
            CreatePic1.CreateRichTextBox6.Visible = True
            CreatePic1.CreateRichTextBox7.Visible = True
            CreatePic1.CreateRichTextBox8.Visible = True
            CreatePic1.CreateRichTextBox9.Visible = True
            CreatePic1.CreateRichTextBox10.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Makes the effect forms fully opaque again, then cycles each visible one through Minimized
    ''' and back to Normal. Both groups run in one Try, so a failure in the opacity part skips the
    ''' whole restore part.
    ''' </summary>
    Private Sub Reuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reuse.Click
        Try

            ' CreatePic1 is reset only when LineEffects or FadeOutEffect is checked. When neither
            ' is checked, CreatePic1 keeps whatever opacity it had, while the other forms below
            ' are reset every time.
            If LineEffects.CheckState = CheckState.Checked Or FadeOutEffect.CheckState = CheckState.Checked Then
                ' Form.Opacity is a fraction from 0 to 1, and WinForms clamps larger values, so
                ' 100 ends up as 1.0, which is fully opaque.
                CreatePic1.Opacity = 100
            End If
            CreatePic2.Opacity = 100
            CreatePic3.Opacity = 100
            CreatePic4.Opacity = 100
            CreatePic5.Opacity = 100
            CreatePic6.Opacity = 100
            CreatePic7.Opacity = 100
            CreatePic8.Opacity = 100
            CreatePic9.Opacity = 100
            ' PLAYLISTCOLOR gets the same reset as the numbered CreatePic forms in this sequence.
            PLAYLISTCOLOR.Opacity = 100

            CreatePic11.Opacity = 100
            CreatePic12.Opacity = 100
            CreatePic13.Opacity = 100
            CreatePic14.Opacity = 100
            CreatePic15.Opacity = 100

            CreatePic16.Opacity = 100
            ' CreateText1 uses the same condition as CreatePic1, so the first form of each group
            ' keeps its opacity when neither effect is checked.
            If LineEffects.CheckState = CheckState.Checked Or FadeOutEffect.CheckState = CheckState.Checked Then
                CreateText1.Opacity = 100
            End If
            CreateText2.Opacity = 100
            CreateText3.Opacity = 100
            CreateText4.Opacity = 100
            CreateText5.Opacity = 100
            CreateText6.Opacity = 100
            CreateText7.Opacity = 100
            CreateText8.Opacity = 100
            CreateText9.Opacity = 100
            CreateText10.Opacity = 100

            CreateText11.Opacity = 100

            CreateText12.Opacity = 100
            CreateText13.Opacity = 100
            CreateText14.Opacity = 100
            CreateText15.Opacity = 100
            CreateText16.Opacity = 100
            ' Setting Minimized and then Normal leaves the form in the normal state whatever it
            ' was before, so a maximized or minimized form ends up at its normal size. Hidden
            ' forms are skipped, so this never changes the state of a form that is not shown.
            If CreatePic16.Visible = True Then
                CreatePic16.WindowState = FormWindowState.Minimized
                CreatePic16.WindowState = FormWindowState.Normal
            End If

            If CreatePic15.Visible = True Then
                CreatePic15.WindowState = FormWindowState.Minimized
                CreatePic15.WindowState = FormWindowState.Normal
            End If

            If CreatePic14.Visible = True Then
                CreatePic14.WindowState = FormWindowState.Minimized
                CreatePic14.WindowState = FormWindowState.Normal
            End If
            If CreatePic13.Visible = True Then
                CreatePic13.WindowState = FormWindowState.Minimized
                CreatePic13.WindowState = FormWindowState.Normal
            End If
            If CreatePic12.Visible = True Then
                CreatePic12.WindowState = FormWindowState.Minimized
                CreatePic12.WindowState = FormWindowState.Normal
            End If
            If CreatePic11.Visible = True Then
                CreatePic11.WindowState = FormWindowState.Minimized
                CreatePic11.WindowState = FormWindowState.Normal
            End If
            ' PLAYLISTCOLOR is restored between CreatePic11 and CreatePic9, in the same place it
            ' held in the opacity list.
            If PLAYLISTCOLOR.Visible = True Then
                PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal
            End If

            If CreatePic9.Visible = True Then
                CreatePic9.WindowState = FormWindowState.Minimized
                CreatePic9.WindowState = FormWindowState.Normal
            End If
            If CreatePic8.Visible = True Then
                CreatePic8.WindowState = FormWindowState.Minimized
                CreatePic8.WindowState = FormWindowState.Normal
            End If
            If CreatePic7.Visible = True Then
                CreatePic7.WindowState = FormWindowState.Minimized
                CreatePic7.WindowState = FormWindowState.Normal
            End If
            If CreatePic6.Visible = True Then
                CreatePic6.WindowState = FormWindowState.Minimized
                CreatePic6.WindowState = FormWindowState.Normal
            End If
            If CreatePic5.Visible = True Then
                CreatePic5.WindowState = FormWindowState.Minimized
                CreatePic5.WindowState = FormWindowState.Normal
            End If
            If CreatePic4.Visible = True Then
                CreatePic4.WindowState = FormWindowState.Minimized
                CreatePic4.WindowState = FormWindowState.Normal
            End If
            If CreatePic3.Visible = True Then
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic3.WindowState = FormWindowState.Normal
            End If
            If CreatePic2.Visible = True Then
                CreatePic2.WindowState = FormWindowState.Minimized
                CreatePic2.WindowState = FormWindowState.Normal
            End If
            ' CreatePic1 is restored whenever it is visible, even when its opacity was left
            ' unchanged above. Because the list runs from 16 down to 1, it is the last picture
            ' form restored.
            If CreatePic1.Visible = True Then
                CreatePic1.WindowState = FormWindowState.Minimized
                CreatePic1.WindowState = FormWindowState.Normal
            End If

            ' The text forms are restored only after all picture forms, again from 16 down to 1,
            ' so CreateText1 is the last form this click touches.
            If CreateText16.Visible = True Then
                CreateText16.WindowState = FormWindowState.Minimized
                CreateText16.WindowState = FormWindowState.Normal
            End If
            If CreateText15.Visible = True Then
                CreateText15.WindowState = FormWindowState.Minimized
                CreateText15.WindowState = FormWindowState.Normal
            End If
            If CreateText14.Visible = True Then
                CreateText14.WindowState = FormWindowState.Minimized
                CreateText14.WindowState = FormWindowState.Normal
            End If
            If CreateText13.Visible = True Then
                CreateText13.WindowState = FormWindowState.Minimized
                CreateText13.WindowState = FormWindowState.Normal
            End If
            If CreateText12.Visible = True Then
                CreateText12.WindowState = FormWindowState.Minimized
                CreateText12.WindowState = FormWindowState.Normal
            End If
            If CreateText11.Visible = True Then
                CreateText11.WindowState = FormWindowState.Minimized
                CreateText11.WindowState = FormWindowState.Normal
            End If
            If CreateText10.Visible = True Then
                CreateText10.WindowState = FormWindowState.Minimized
                CreateText10.WindowState = FormWindowState.Normal
            End If
            If CreateText9.Visible = True Then
                CreateText9.WindowState = FormWindowState.Minimized
                CreateText9.WindowState = FormWindowState.Normal
            End If
            If CreateText8.Visible = True Then
                CreateText8.WindowState = FormWindowState.Minimized
                CreateText8.WindowState = FormWindowState.Normal
            End If
            If CreateText7.Visible = True Then
                CreateText7.WindowState = FormWindowState.Minimized
                CreateText7.WindowState = FormWindowState.Normal
            End If
            If CreateText6.Visible = True Then
                CreateText6.WindowState = FormWindowState.Minimized
                CreateText6.WindowState = FormWindowState.Normal
            End If
            If CreateText5.Visible = True Then
                CreateText5.WindowState = FormWindowState.Minimized
                CreateText5.WindowState = FormWindowState.Normal
            End If
            If CreateText4.Visible = True Then
                CreateText4.WindowState = FormWindowState.Minimized
                CreateText4.WindowState = FormWindowState.Normal
            End If
            If CreateText3.Visible = True Then
                CreateText3.WindowState = FormWindowState.Minimized
                CreateText3.WindowState = FormWindowState.Normal
            End If
            If CreateText2.Visible = True Then
                CreateText2.WindowState = FormWindowState.Minimized
                CreateText2.WindowState = FormWindowState.Normal
            End If
            If CreateText1.Visible = True Then
                CreateText1.WindowState = FormWindowState.Minimized
                CreateText1.WindowState = FormWindowState.Normal
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drags the whole form while the left button is held over GroupBox1. e.Location is measured in
    ''' the group box's own coordinates, and mPrevPos holds the grab point in those same
    ''' coordinates.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            Dim shift As Size

            ' shift is how far the cursor has moved from the grab point inside the box. For
            ' example, mPrevPos (10,10) and e (15,10) give a shift of (5,0).
            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Point plus Size moves the form by the shift. The group box moves with the form,
                ' so the cursor is back at the grab point relative to the box.
                Me.Location += shift
                ' This keeps mPrevPos at the grab point during a drag. In the example, (15,10)
                ' minus (5,0) gives (10,10) again, so the next event measures the next movement
                ' from the same spot and the form does not drift.
                mPrevPos = e.Location - shift
            Else
                ' With no left button, mPrevPos just follows the cursor. When the button goes
                ' down, the last hover position becomes the grab point, so the first drag step is
                ' small instead of a jump.
                mPrevPos = e.Location

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler is the same as the GroupBox1 drag. It shares mPrevPos, so hovering over either
    ''' box resets the grab point for both.
    ''' </summary>
    Private Sub GroupBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike GroupBox1, this handler has no Handles clause. It fires only if it is attached with
    ''' AddHandler, and then it moves the form exactly like the other drag handlers.
    ''' </summary>
    Private Sub GroupBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the same drag logic as GroupBox1, also without a Handles clause.
    ''' </summary>
    Private Sub GroupBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the same drag logic as GroupBox1, also without a Handles clause.
    ''' </summary>
    Private Sub GroupBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the same drag logic as GroupBox1, also without a Handles clause.
    ''' </summary>
    Private Sub GroupBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the same drag logic as GroupBox1 and is wired through Handles, so it sends its
    ''' position into the shared mPrevPos.
    ''' </summary>
    Private Sub GroupBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox7.MouseMove
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the same drag logic as the group boxes, with no Handles clause. If it is attached,
    ''' it reads and writes the same mPrevPos as the rest.
    ''' </summary>
    Private Sub MoveGroupBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim shift As Size

            shift = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when None becomes checked and when it becomes unchecked. Only
    ''' checking clears the three options: clearing them when None is unchecked would undo a click
    ''' on one of them. Clearing an option that is already clear raises no further CheckedChanged.
    ''' </summary>
    Private Sub None_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles None.CheckedChanged
        Try
            If None.Checked = False Then Exit Sub


            ' The three options are cleared in this order inside one Try. If one throws, the ones
            ' after it stay checked.
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This clears the same options as None_CheckedChanged, when MainControlRbtn is checked.
    ''' </summary>
    Private Sub MainControlRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainControlRbtn.CheckedChanged
        ' The check on MainControlRbtn.Checked makes the unchecking event a no-op, just as the
        ' check on None.Checked does above.
        Try
            If MainControlRbtn.Checked = False Then Exit Sub
            ' The inner Try catches any failure while clearing, so the outer Catch never sees it.
            ' A throw on one option still leaves the later ones checked.
            Try
                MainPlayersViewRbtn.Checked = False
                MoveVideoScrn.Checked = False
                FlashPicRbtn.Checked = False
            Catch ex As Exception

            End Try

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' This clears the same options as None_CheckedChanged, when MainPlayListsRbtn is checked.
    ''' </summary>
    Private Sub MainPlayListsRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPlayListsRbtn.CheckedChanged
        ' This handler has a single Try, so a failure on any clear skips the rest, as in the None
        ' handler.
        Try
            If MainPlayListsRbtn.Checked = False Then Exit Sub
            ' The same three options are cleared in the same order as the None and MainControlRbtn
            ' handlers. Keeping the order the same keeps the three handlers consistent when one of
            ' the clears fails.
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch

        End Try
    End Sub
End Class
