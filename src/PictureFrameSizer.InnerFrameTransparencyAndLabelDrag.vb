Option Explicit On
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its state is mirrored into CPlayer.CreatPicTrans1 and decides the background colour of every
    ''' picture slot on CreatePic1.
    ''' </summary>
    Friend WithEvents AllwTransp As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Keeps the picture slots on CreatePic1 and the CreatPicTrans1 option on CPlayer in step with
    ''' AllwTransp, so that both places always show the same choice.
    ''' </summary>
    Private Sub AllwTransp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllwTransp.CheckedChanged
        Try
            ' Only Checked counts as on. An Indeterminate state takes the Else branch and gives
            ' the dark grey backdrop.
            If AllwTransp.CheckState = CheckState.Checked Then
                ' The option on CPlayer is set before the slots, so it already shows the new state
                ' if a slot assignment below throws and the remaining ones are skipped.
                CPlayer.CreatPicTrans1.CheckState = CheckState.Checked
                ' Taking CreatePic1's own BackColor lets each slot blend into the window instead
                ' of showing a backdrop of its own. The slots run from PictureBox1 to
                ' PictureBox50, and a new slot must be added here and in the Else branch.
                CreatePic1.PictureBox1.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox1.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox2.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox3.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox4.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox5.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox6.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox7.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox8.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox9.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox10.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox11.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox12.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox13.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox14.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox15.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox16.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox17.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox18.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox19.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox20.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox21.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox22.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox23.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox24.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox25.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox26.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox27.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox28.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox29.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox30.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox31.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox32.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox33.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox34.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox35.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox36.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox37.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox38.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox39.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox40.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox41.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox42.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox43.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox44.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox45.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox46.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox47.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox48.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox49.BackColor = CreatePic1.BackColor
                CreatePic1.PictureBox50.BackColor = CreatePic1.BackColor
            Else

                CPlayer.CreatPicTrans1.CheckState = CheckState.Unchecked
                ' DimGray gives every slot a visible dark grey backdrop. This list must cover the
                ' same boxes as the Checked branch, or a slot keeps the old colour after the
                ' switch.
                CreatePic1.PictureBox1.BackColor = Color.DimGray
                CreatePic1.PictureBox1.BackColor = Color.DimGray
                CreatePic1.PictureBox2.BackColor = Color.DimGray
                CreatePic1.PictureBox3.BackColor = Color.DimGray
                CreatePic1.PictureBox4.BackColor = Color.DimGray
                CreatePic1.PictureBox5.BackColor = Color.DimGray
                CreatePic1.PictureBox6.BackColor = Color.DimGray
                CreatePic1.PictureBox7.BackColor = Color.DimGray
                CreatePic1.PictureBox8.BackColor = Color.DimGray
                CreatePic1.PictureBox9.BackColor = Color.DimGray
                CreatePic1.PictureBox10.BackColor = Color.DimGray
                CreatePic1.PictureBox11.BackColor = Color.DimGray
                CreatePic1.PictureBox12.BackColor = Color.DimGray
                CreatePic1.PictureBox13.BackColor = Color.DimGray
                CreatePic1.PictureBox14.BackColor = Color.DimGray
                CreatePic1.PictureBox15.BackColor = Color.DimGray
                CreatePic1.PictureBox16.BackColor = Color.DimGray
                CreatePic1.PictureBox17.BackColor = Color.DimGray
                CreatePic1.PictureBox18.BackColor = Color.DimGray
                CreatePic1.PictureBox19.BackColor = Color.DimGray
                CreatePic1.PictureBox20.BackColor = Color.DimGray
                CreatePic1.PictureBox21.BackColor = Color.DimGray
                CreatePic1.PictureBox22.BackColor = Color.DimGray
                CreatePic1.PictureBox23.BackColor = Color.DimGray
                CreatePic1.PictureBox24.BackColor = Color.DimGray
                CreatePic1.PictureBox25.BackColor = Color.DimGray
                CreatePic1.PictureBox26.BackColor = Color.DimGray
                CreatePic1.PictureBox27.BackColor = Color.DimGray
                CreatePic1.PictureBox28.BackColor = Color.DimGray
                CreatePic1.PictureBox29.BackColor = Color.DimGray
                CreatePic1.PictureBox30.BackColor = Color.DimGray
                CreatePic1.PictureBox31.BackColor = Color.DimGray
                CreatePic1.PictureBox32.BackColor = Color.DimGray
                CreatePic1.PictureBox33.BackColor = Color.DimGray
                CreatePic1.PictureBox34.BackColor = Color.DimGray
                CreatePic1.PictureBox35.BackColor = Color.DimGray
                CreatePic1.PictureBox36.BackColor = Color.DimGray
                CreatePic1.PictureBox37.BackColor = Color.DimGray
                CreatePic1.PictureBox38.BackColor = Color.DimGray
                CreatePic1.PictureBox39.BackColor = Color.DimGray
                CreatePic1.PictureBox40.BackColor = Color.DimGray
                CreatePic1.PictureBox41.BackColor = Color.DimGray
                CreatePic1.PictureBox42.BackColor = Color.DimGray
                CreatePic1.PictureBox43.BackColor = Color.DimGray
                CreatePic1.PictureBox44.BackColor = Color.DimGray
                CreatePic1.PictureBox45.BackColor = Color.DimGray
                CreatePic1.PictureBox46.BackColor = Color.DimGray
                CreatePic1.PictureBox47.BackColor = Color.DimGray
                CreatePic1.PictureBox48.BackColor = Color.DimGray
                CreatePic1.PictureBox49.BackColor = Color.DimGray
                CreatePic1.PictureBox50.BackColor = Color.DimGray
            End If
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Moves the window by the distance the cursor travels over the label while the left button is
    ''' held. The label handlers below repeat this body and share mPrevPos, so a change to the drag
    ''' logic has to be made in every copy.
    ''' </summary>
    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Try
            ' Both points are in the label's own client coordinates, and the label moves with the
            ' form. So the difference is how far the cursor has moved on screen since the window
            ' was last placed under it.
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            ' This is an equality test, not a flag test. Holding Left together with another button
            ' gives a combined value, so the window does not move.
            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                ' On a drag this leaves mPrevPos unchanged, because e.Location minus (e.Location
                ' minus mPrevPos) is mPrevPos again. Example: grab at (10,5), move to (14,7), the
                ' offset is (4,2), the form shifts by (4,2), and mPrevPos stays (10,5), which is
                ' back under the cursor once the label has moved with the form.
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                ' With no drag under way, the hover position is recorded, so the first drag event
                ' measures from about where the button went down rather than from an old point.
                ' This also rebases mPrevPos onto whichever label the cursor is over.
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label14.
    ''' </summary>
    Private Sub Label14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label14.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label19.
    ''' </summary>
    Private Sub Label19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label19.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label28.
    ''' </summary>
    Private Sub Label28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label28.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label3.
    ''' </summary>
    Private Sub Label3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label2.
    ''' </summary>
    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label6.
    ''' </summary>
    Private Sub Label6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label15.
    ''' </summary>
    Private Sub Label15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label4.
    ''' </summary>
    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label24.
    ''' </summary>
    Private Sub Label24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label24.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, applied to Label22.
    ''' </summary>
    Private Sub Label22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label22.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Label1_MouseMove, written for Label7.
    ''' </summary>
    Private Sub Label7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseMove
        Try
            Dim offset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' The moved offset

            If e.Button = MouseButtons.Left Then ' Drag when the left mouse button is pressed

                Me.Location += offset ' Drag
                mPrevPos = e.Location - offset ' Update the previous pos so we drag relatively to the clicked pos
            Else
                mPrevPos = e.Location       ' Update the previous pos so we can drag correctly afterwards
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
