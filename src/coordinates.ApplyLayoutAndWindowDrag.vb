' Applies positions and sizes typed into this form's text boxes to controls on other forms, and
' lets the user drag this form by holding the left button over any of five group boxes. The apply
' handler converts each X/Y or width/height text pair into a Point or Size and assigns the values
' in a single pass. All the drag handlers share the mPrevPos field. It follows the cursor while no
' button is held, and during a drag it stays fixed as the anchor, so a drag measures movement from
' the last position recorded before the press.
Partial Public Class coordinates
    Inherits System.Windows.Forms.Form

    'Variable used to hold mouse position on previous iteration

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Each Text value is converted implicitly to Integer when the Point or Size is built. Text
        ' that is not a number throws, and the empty Catch then skips every remaining assignment
        ' while keeping the ones already made.
        Try
            CPlayer.PlayerGroup1.Location = New System.Drawing.Point(FPx1.Text, FPy1.Text)
            CPlayer.PlayerGroup2.Location = New System.Drawing.Point(FPx2.Text, FPy2.Text)
            CPlayer.PlayerGroup3.Location = New System.Drawing.Point(FPx3.Text, FPy3.Text)
            CPlayer.PlayerGroup4.Location = New System.Drawing.Point(FPx4.Text, FPy4.Text)
            CPlayer.PlayerGroup5.Location = New System.Drawing.Point(FPx5.Text, FPy5.Text)
            CPlayer.PlayerGroup6.Location = New System.Drawing.Point(FPx6.Text, FPy6.Text)
            CPlayer.PlayerGroup7.Location = New System.Drawing.Point(FPx7.Text, FPy7.Text)
            CPlayer.PlayerGroup8.Location = New System.Drawing.Point(FPx8.Text, FPy8.Text)

            ' The FPsx/FPsy pairs size the eight chord lists. Their locations come later from POx9
            ' to POx16, so each list takes its size and its position from two different sets of
            ' boxes.
            CPlayer.ChordsDJList1.Size = New System.Drawing.Size(FPsx1.Text, FPsy1.Text)
            CPlayer.ChordsDJList2.Size = New System.Drawing.Size(FPsx2.Text, FPsy2.Text)
            CPlayer.ChordsDJList3.Size = New System.Drawing.Size(FPsx3.Text, FPsy3.Text)
            CPlayer.ChordsDJList4.Size = New System.Drawing.Size(FPsx4.Text, FPsy4.Text)
            CPlayer.ChordsDJList5.Size = New System.Drawing.Size(FPsx5.Text, FPsy5.Text)
            CPlayer.ChordsDJList6.Size = New System.Drawing.Size(FPsx6.Text, FPsy6.Text)
            CPlayer.ChordsDJList7.Size = New System.Drawing.Size(FPsx7.Text, FPsy7.Text)
            CPlayer.ChordsDJList8.Size = New System.Drawing.Size(FPsx8.Text, FPsy8.Text)

            ' Pair 1 positions CreatePic1.Panel1, while pairs 2 to 8 position CreateText2 to
            ' CreateText8.
            CreatePic1.Panel1.Location = New System.Drawing.Point(POx1.Text, POy1.Text)
            CreateText2.Location = New System.Drawing.Point(POx2.Text, POy2.Text)
            CreateText3.Location = New System.Drawing.Point(POx3.Text, POy3.Text)
            CreateText4.Location = New System.Drawing.Point(POx4.Text, POy4.Text)
            CreateText5.Location = New System.Drawing.Point(POx5.Text, POy5.Text)
            CreateText6.Location = New System.Drawing.Point(POx6.Text, POy6.Text)
            CreateText7.Location = New System.Drawing.Point(POx7.Text, POy7.Text)
            CreateText8.Location = New System.Drawing.Point(POx8.Text, POy8.Text)

            ' Position boxes 9 to 16 continue the POx numbering but move the eight chord lists.
            CPlayer.ChordsDJList1.Location = New System.Drawing.Point(POx9.Text, POy9.Text)
            CPlayer.ChordsDJList2.Location = New System.Drawing.Point(POx10.Text, POy10.Text)
            CPlayer.ChordsDJList3.Location = New System.Drawing.Point(POx11.Text, POy11.Text)
            CPlayer.ChordsDJList4.Location = New System.Drawing.Point(POx12.Text, POy12.Text)
            CPlayer.ChordsDJList5.Location = New System.Drawing.Point(POx13.Text, POy13.Text)
            CPlayer.ChordsDJList6.Location = New System.Drawing.Point(POx14.Text, POy14.Text)
            CPlayer.ChordsDJList7.Location = New System.Drawing.Point(POx15.Text, POy15.Text)
            CPlayer.ChordsDJList8.Location = New System.Drawing.Point(POx16.Text, POy16.Text)

            ' All sixteen POsx/POsy pairs resize CreateText1 to CreateText16. CreateText9 onward
            ' are only resized here and are never moved.
            CreateText1.Size = New System.Drawing.Size(POsx1.Text, POsy1.Text)
            CreateText2.Size = New System.Drawing.Size(POsx2.Text, POsy2.Text)
            CreateText3.Size = New System.Drawing.Size(POsx3.Text, POsy3.Text)
            CreateText4.Size = New System.Drawing.Size(POsx4.Text, POsy4.Text)
            CreateText5.Size = New System.Drawing.Size(POsx5.Text, POsy5.Text)
            CreateText6.Size = New System.Drawing.Size(POsx6.Text, POsy6.Text)
            CreateText7.Size = New System.Drawing.Size(POsx7.Text, POsy7.Text)
            CreateText8.Size = New System.Drawing.Size(POsx8.Text, POsy8.Text)
            CreateText9.Size = New System.Drawing.Size(POsx9.Text, POsy9.Text)
            CreateText10.Size = New System.Drawing.Size(POsx10.Text, POsy10.Text)
            CreateText11.Size = New System.Drawing.Size(POsx11.Text, POsy11.Text)
            CreateText12.Size = New System.Drawing.Size(POsx12.Text, POsy12.Text)
            CreateText13.Size = New System.Drawing.Size(POsx13.Text, POsy13.Text)
            CreateText14.Size = New System.Drawing.Size(POsx14.Text, POsy14.Text)
            CreateText15.Size = New System.Drawing.Size(POsx15.Text, POsy15.Text)
            CreateText16.Size = New System.Drawing.Size(POsx16.Text, POsy16.Text)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GroupBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        Try
            Dim MySize As Size
            ' Gets the cursor's offset from the anchor in group-box coordinates. For example, an
            ' anchor of (10,10) and a cursor at (15,12) give (5,2).
            MySize = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Moves the form by the same offset so the box travels with the cursor. With the
                ' example above, the form moves 5 right and 2 down.
                Me.Location = Me.Location + MySize
                ' Works out to the unchanged anchor: (15,12) minus (5,2) gives (10,10). Because
                ' the box has moved with the cursor, the cursor sits near (10,10) relative to the
                ' box again, so the anchor must stay fixed or the form would drift.
                mPrevPos = e.Location - MySize
            Else
                ' With no left button held, tracks the cursor so the next press begins with a zero
                ' offset.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic for GroupBox3. e is relative to whichever box raised the event, so mPrevPos
    ''' is refreshed by plain moves when the cursor enters another box.
    ''' </summary>
    Private Sub GroupBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox3.MouseMove
        Try
            Dim MySize As Size
            MySize = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + MySize
                mPrevPos = e.Location - MySize
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic for GroupBox4, sharing the one anchor.
    ''' </summary>
    Private Sub GroupBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox4.MouseMove
        Try
            Dim MySize As Size
            MySize = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + MySize
                mPrevPos = e.Location - MySize
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag logic for SearchPGroupbox.
    ''' </summary>
    Private Sub SearchPGroupbox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SearchPGroupbox.MouseMove
        Try
            Dim MySize As Size
            MySize = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + MySize
                mPrevPos = e.Location - MySize
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag logic for GroupBox1. Any exception is swallowed and the form stays where it is.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            Dim MySize As Size
            MySize = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + MySize
                mPrevPos = e.Location - MySize
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class
