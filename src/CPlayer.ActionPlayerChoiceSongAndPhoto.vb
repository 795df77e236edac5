' Keeps three sets of eight check boxes on the player form as pick-one-or-none groups: the SF
' boxes with a b suffix, the FS boxes without a suffix, and the FS boxes with a b suffix. Each
' handler runs on its own box's CheckedChanged. When that box is ticked, the handler clears the
' other seven of its set, so the box ticked last wins. Clearing a ticked box raises that box's
' handler nested inside the first one, and the nested call finds the winner ticked and returns
' without change. No fields are kept: the boxes' own check states are the only shared state, and
' each handler touches only boxes of its own set.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every flip of SF4b's Checked value, whether the user clicked it or another handler
    ''' cleared it. If SF4b is ticked, the other seven are cleared and SF4b is left as it is.
    ''' Otherwise all eight are cleared, but only when no other box of the group is ticked.
    ''' </summary>
    Private Sub PlayerSF4b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerSF4b.CheckedChanged
        ' The empty Catch swallows any exception from a CheckState setter or from a nested handler
        ' it sets off, so the event returns normally and any boxes cleared before the failure stay
        ' cleared.
        Try
            ' A box cleared by another box's tick finds that box ticked and changes nothing, so
            ' the new tick stays.
            If PlayerSF4b.CheckState = CheckState.Checked Then
                ' Setting CheckState to the value a box already holds raises no event, so only a
                ' box that was ticked reacts. A box that does flip raises its own CheckedChanged
                ' at once, before the next line runs. Its handler then runs nested inside this
                ' one, sees that box Unchecked and SF4b ticked, and changes nothing.
                PlayerSF1b.CheckState = CheckState.Unchecked
                ' The assignments run in a fixed order, so if more than one other box is ticked,
                ' they are cleared from the lowest number up, each with its own nested handler
                ' call finishing before the next assignment.
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF2b.Checked Or PlayerSF3b.Checked Or PlayerSF5b.Checked Or PlayerSF6b.Checked Or PlayerSF7b.Checked Or PlayerSF8b.Checked) Then
                ' This branch is reached when SF4b goes from ticked to unticked and nothing else
                ' is ticked. Every box already reads Unchecked, so each assignment changes nothing
                ' and raises nothing, and the group is left with no box ticked.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for SF5b. Ticked clears the other seven; any other state clears all eight
    ''' when no other box is ticked.
    ''' </summary>
    Private Sub PlayerSF5b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerSF5b.CheckedChanged
        Try
            ' Example: SF7b is ticked and the user ticks SF5b. This branch clears SF1b to SF4b,
            ' which were already clear, so no events fire. SF6b is cleared the same way. SF7b then
            ' flips, and its handler runs nested, finds SF7b unticked and SF5b ticked, and
            ' returns. SF8b is already clear.
            If PlayerSF5b.CheckState = CheckState.Checked Then
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF2b.Checked Or PlayerSF3b.Checked Or PlayerSF4b.Checked Or PlayerSF6b.Checked Or PlayerSF7b.Checked Or PlayerSF8b.Checked) Then
                ' This branch is also reached when SF5b turns Indeterminate, because the test
                ' above compares CheckState with Checked. With no other box ticked, the assignment
                ' to SF5b turns it Unchecked and raises its handler again. That nested call lands
                ' here once more and finds every box already clear, so SF5b ends up Unchecked.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pick-one-or-none rule for SF6b: a tick clears the other seven SF b boxes, and an untick
    ''' with no other box ticked leaves all eight cleared.
    ''' </summary>
    Private Sub PlayerSF6b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerSF6b.CheckedChanged
        Try
            ' CheckState is compared here rather than Checked, because Checked is also True for an
            ' Indeterminate box. An Indeterminate SF6b therefore clears nothing in this branch and
            ' falls through to the ElseIf.
            If PlayerSF6b.CheckState = CheckState.Checked Then
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF2b.Checked Or PlayerSF3b.Checked Or PlayerSF4b.Checked Or PlayerSF5b.Checked Or PlayerSF7b.Checked Or PlayerSF8b.Checked) Then
                ' VB's Or on Booleans does not short-circuit, so the test reads all seven other
                ' boxes. An Indeterminate box reads as Checked in that test and keeps this branch
                ' from running, so SF6b may stay Indeterminate next to it.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for SF7b within the SF b set: the box ticked here wins, and unticking the last
    ''' ticked box leaves the group empty.
    ''' </summary>
    Private Sub PlayerSF7b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerSF7b.CheckedChanged
        Try
            ' Every box that was ticked and is cleared here runs its own handler before the next
            ' line. Each such nested call sees SF7b ticked, so the chain stops after one level.
            If PlayerSF7b.CheckState = CheckState.Checked Then
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF2b.Checked Or PlayerSF3b.Checked Or PlayerSF4b.Checked Or PlayerSF5b.Checked Or PlayerSF6b.Checked Or PlayerSF8b.Checked) Then
                ' Reached on an untick, or on an Indeterminate SF7b, with no other box reading
                ' Checked. Only a box still in a non-Unchecked state is actually changed by these
                ' lines.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for SF8b, the highest box of the SF b set.
    ''' </summary>
    Private Sub PlayerSF8b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerSF8b.CheckedChanged
        Try
            ' SF8b is left out of its own clearing list, so a tick never undoes itself. Adding
            ' SF8b to this list would untick the box the user just ticked.
            If PlayerSF8b.CheckState = CheckState.Checked Then
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF2b.Checked Or PlayerSF3b.Checked Or PlayerSF4b.Checked Or PlayerSF5b.Checked Or PlayerSF6b.Checked Or PlayerSF7b.Checked) Then
                ' Reached when SF8b has been unticked and no other SF b box reads Checked. The
                ' result is a group with every box Unchecked.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This handler starts the FS group without a suffix, which is separate from the FS b boxes.
    ''' Ticking FS1 clears FS2 to FS8 but leaves FS1b as it is.
    ''' </summary>
    Private Sub PlayerFS1_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS1.CheckedChanged
        Try
            ' Example: FS6 is ticked and FS1 is ticked. FS2 to FS5 are already clear, so nothing
            ' fires for them. FS6 flips, its handler finds FS1 ticked and returns, and FS7 and FS8
            ' are no-ops. Only FS1 stays ticked.
            If PlayerFS1.CheckState = CheckState.Checked Then
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS2.Checked Or PlayerFS3.Checked Or PlayerFS4.Checked Or PlayerFS5.Checked Or PlayerFS6.Checked Or PlayerFS7.Checked Or PlayerFS8.Checked) Then
                ' Unticking FS1 when it was the only box ticked lands here. All eight already read
                ' Unchecked, so nothing changes and the FS group is left with no choice made.
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pick-one-or-none rule for FS2 within the FS set without a suffix.
    ''' </summary>
    Private Sub PlayerFS2_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS2.CheckedChanged
        Try
            If PlayerFS2.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS3.Checked Or PlayerFS4.Checked Or PlayerFS5.Checked Or PlayerFS6.Checked Or PlayerFS7.Checked Or PlayerFS8.Checked) Then
                ' Also reached when FS2 turns Indeterminate with the rest clear. The assignment to
                ' FS2 then turns it Unchecked and raises this handler once more.
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS3: a tick clears the other seven FS boxes, and an untick with no other box
    ''' ticked leaves all eight clear.
    ''' </summary>
    Private Sub PlayerFS3_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS3.CheckedChanged
        Try
            ' When FS3 is set to Checked from code, this branch runs exactly as it does for a user
            ' click, because the handler is bound through Handles and not to mouse input.
            If PlayerFS3.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS2.Checked Or PlayerFS4.Checked Or PlayerFS5.Checked Or PlayerFS6.Checked Or PlayerFS7.Checked Or PlayerFS8.Checked) Then
                ' A different FS box that is Indeterminate counts as Checked in the test above, so
                ' this clearing step does not run and FS3 keeps its own state.
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS4 within the FS set without a suffix.
    ''' </summary>
    Private Sub PlayerFS4_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS4.CheckedChanged
        Try
            ' Each assignment that flips a ticked box runs that box's handler nested here. That
            ' handler sees FS4 ticked, so neither of its branches clears anything.
            If PlayerFS4.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS2.Checked Or PlayerFS3.Checked Or PlayerFS5.Checked Or PlayerFS6.Checked Or PlayerFS7.Checked Or PlayerFS8.Checked) Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS5.
    ''' </summary>
    Private Sub PlayerFS5_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS5.CheckedChanged
        Try
            ' At most one nested handler runs from this list when the group held a single tick
            ' before. Several run only if several other boxes read Checked or Indeterminate.
            If PlayerFS5.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS2.Checked Or PlayerFS3.Checked Or PlayerFS4.Checked Or PlayerFS6.Checked Or PlayerFS7.Checked Or PlayerFS8.Checked) Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS6.
    ''' </summary>
    Private Sub PlayerFS6_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS6.CheckedChanged
        Try
            ' FS6 is the box skipped in this list. Its position in the list determines which other
            ' boxes are cleared before and after any nested handler runs.
            If PlayerFS6.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS2.Checked Or PlayerFS3.Checked Or PlayerFS4.Checked Or PlayerFS5.Checked Or PlayerFS7.Checked Or PlayerFS8.Checked) Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS7.
    ''' </summary>
    Private Sub PlayerFS7_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS7.CheckedChanged
        Try
            If PlayerFS7.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS2.Checked Or PlayerFS3.Checked Or PlayerFS4.Checked Or PlayerFS5.Checked Or PlayerFS6.Checked Or PlayerFS8.Checked) Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS8, the last box of the FS set without a suffix.
    ''' </summary>
    Private Sub PlayerFS8_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS8.CheckedChanged
        Try
            ' When a nested handler throws, its own empty Catch handles the exception, so this
            ' loop of assignments carries on to the remaining boxes.
            If PlayerFS8.CheckState = CheckState.Checked Then
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1.Checked Or PlayerFS2.Checked Or PlayerFS3.Checked Or PlayerFS4.Checked Or PlayerFS5.Checked Or PlayerFS6.Checked Or PlayerFS7.Checked) Then
                ' Reached on an untick of FS8 with the rest of the set clear. Every assignment
                ' here then matches the current state, and no handler is raised.
                PlayerFS1.CheckState = CheckState.Unchecked
                PlayerFS2.CheckState = CheckState.Unchecked
                PlayerFS3.CheckState = CheckState.Unchecked
                PlayerFS4.CheckState = CheckState.Unchecked
                PlayerFS5.CheckState = CheckState.Unchecked
                PlayerFS6.CheckState = CheckState.Unchecked
                PlayerFS7.CheckState = CheckState.Unchecked
                PlayerFS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This handler starts the FS b group, which is kept apart from FS1 to FS8. It follows the same
    ''' pick-one-or-none rule, so a tick on FS1b leaves FS1 to FS8 untouched.
    ''' </summary>
    Private Sub PlayerFS1b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS1b.CheckedChanged
        Try
            ' A box reached here by being cleared from another handler is never Checked, and
            ' the box that cleared it is ticked, so neither branch runs.
            If PlayerFS1b.CheckState = CheckState.Checked Then
                ' Example: FS3b is ticked and the user ticks FS1b. FS2b is a no-op. FS3b flips and
                ' its handler runs nested, sees FS1b ticked and returns. FS4b to FS8b are already
                ' clear.
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS2b.Checked Or PlayerFS3b.Checked Or PlayerFS4b.Checked Or PlayerFS5b.Checked Or PlayerFS6b.Checked Or PlayerFS7b.Checked Or PlayerFS8b.Checked) Then
                ' Reached after FS1b is unticked, or turns Indeterminate, while FS2b to FS8b all
                ' read Unchecked. Only FS1b can still change here.
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pick-one-or-none rule for FS2b within the FS b set.
    ''' </summary>
    Private Sub PlayerFS2b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS2b.CheckedChanged
        Try
            ' Compares CheckState with Checked, so only a full tick clears the group. An
            ' Indeterminate FS2b goes to the ElseIf instead.
            If PlayerFS2b.CheckState = CheckState.Checked Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS3b.Checked Or PlayerFS4b.Checked Or PlayerFS5b.Checked Or PlayerFS6b.Checked Or PlayerFS7b.Checked Or PlayerFS8b.Checked) Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS3b within the FS b set.
    ''' </summary>
    Private Sub PlayerFS3b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS3b.CheckedChanged
        Try
            ' Each assignment here that flips a box raises that box's handler before the next line
            ' runs. The nested call sees FS3b ticked and returns.
            If PlayerFS3b.CheckState = CheckState.Checked Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS2b.Checked Or PlayerFS4b.Checked Or PlayerFS5b.Checked Or PlayerFS6b.Checked Or PlayerFS7b.Checked Or PlayerFS8b.Checked) Then
                ' Reached when no other FS b box reads Checked. An Indeterminate neighbour reads
                ' as Checked, so in that case FS3b stays in its own state.
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for FS4b. The ElseIf branch clears in the order FS1b to FS8b, so on a swallowed
    ''' exception the lower-numbered boxes are the ones already cleared.
    ''' </summary>
    Private Sub PlayerFS4b_CheckedChanged(sender As Object, e As System.EventArgs) Handles PlayerFS4b.CheckedChanged
        Try
            If PlayerFS4b.CheckState = CheckState.Checked Then
                ' FS4b is skipped in this list, so the box that was just ticked keeps its tick
                ' while every other FS b box is cleared.
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS2b.Checked Or PlayerFS3b.Checked Or PlayerFS5b.Checked Or PlayerFS6b.Checked Or PlayerFS7b.Checked Or PlayerFS8b.Checked) Then
                ' Reached on an untick of FS4b with no other FS b box reading Checked. Every box
                ' then ends Unchecked, and the FS b group has no choice made.
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
