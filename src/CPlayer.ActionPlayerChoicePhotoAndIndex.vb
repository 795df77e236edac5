' Makes three groups of eight check boxes on the form act as single-choice sets: PlayerFS1b to
' PlayerFS8b, PlayerIS1 to PlayerIS8, and PlayerIS1b to PlayerIS8b. Each CheckedChanged handler
' reads its own box's CheckState. A fresh tick clears the seven siblings, and any other change
' resets the whole group only when no sibling is ticked. Handlers call one another through the
' events those assignments raise: clearing a ticked sibling runs that sibling's handler, which
' sees the new tick and changes nothing, so one tick replaces another in a single pass. No handler
' touches a box outside its own group, and each one swallows any exception.
Partial Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Interaction"
#Region "In List Player Section 1"

    ''' <summary>
    ''' Treats PlayerFS1b to PlayerFS8b as one choice, from PlayerFS5b's side. A tick clears the
    ''' seven other boxes in the group, and any other change clears all eight when no other box
    ''' is ticked, so a box cleared by another box's tick leaves that tick alone. The Checked
    ''' branch never assigns PlayerFS5b itself, so the tick just made is kept.
    ''' </summary>
    Private Sub PlayerFS5b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerFS5b.CheckedChanged
        ' The empty Catch at the end means an exception from any assignment below silently stops
        ' the remaining assignments. Boxes already set stay set, and the user sees nothing.
        Try
            ' The test is on CheckState, not Checked. A box left Indeterminate therefore falls
            ' into the ElseIf branch and is handled like an untick.
            If PlayerFS5b.CheckState = CheckState.Checked Then
                ' Only a sibling that is currently ticked really changes here, since assigning
                ' Unchecked to a box that is already Unchecked raises no event. Example: ticking
                ' PlayerFS5b while PlayerFS7b is ticked changes just PlayerFS7b.
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                ' In that example, this assignment runs PlayerFS7b_CheckedChanged before the next
                ' line. There PlayerFS7b reads Unchecked, so its ElseIf finds PlayerFS5b.Checked
                ' True and skips the reset. Control then comes back here with PlayerFS5b as the
                ' only tick.
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS2b.Checked Or PlayerFS3b.Checked Or PlayerFS4b.Checked Or PlayerFS6b.Checked Or PlayerFS7b.Checked Or PlayerFS8b.Checked) Then
                ' This branch runs for both Unchecked and Indeterminate when no other box is
                ' ticked. PlayerFS5b is cleared along with the rest, which turns Indeterminate
                ' into Unchecked. When PlayerFS5b is already Unchecked, that assignment changes
                ' nothing and raises no event.
                PlayerFS1b.CheckState = CheckState.Unchecked
                ' On this path every box other than PlayerFS5b already reads Unchecked, so these
                ' assignments are no-ops and start no nested handlers.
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
    ''' Same single-choice rule for the FS-b group, from PlayerFS6b's side. The Checked branch skips
    ''' PlayerFS6b and the ElseIf branch clears all eight when no other box in the group is ticked.
    ''' </summary>
    Private Sub PlayerFS6b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerFS6b.CheckedChanged
        Try
            ' CheckBox.Checked is True for both Checked and Indeterminate. An Indeterminate
            ' sibling therefore counts as ticked in the ElseIf test and stops the reset, while an
            ' Indeterminate PlayerFS6b does not pass this If.
            If PlayerFS6b.CheckState = CheckState.Checked Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                ' If PlayerFS5b held the old tick, this line runs its handler. PlayerFS6b is
                ' already Checked at that point, so that handler's ElseIf fails and it changes
                ' nothing.
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS2b.Checked Or PlayerFS3b.Checked Or PlayerFS4b.Checked Or PlayerFS5b.Checked Or PlayerFS7b.Checked Or PlayerFS8b.Checked) Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                ' When PlayerFS6b is Indeterminate, this line moves it to Unchecked and raises
                ' this handler again. The second run takes the ElseIf again, finds every box
                ' Unchecked and ends without further events.
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS7b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the FS-b group to one tick from PlayerFS7b's side. Both branches match PlayerFS6b's
    ''' handler, with PlayerFS7b as the box that is spared and left out of the test.
    ''' </summary>
    Private Sub PlayerFS7b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerFS7b.CheckedChanged
        Try
            ' Example: ticking PlayerFS7b when no FS-b box is ticked makes all seven assignments
            ' below no-ops. No other handler runs, and the group ends with only PlayerFS7b ticked.
            If PlayerFS7b.CheckState = CheckState.Checked Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                PlayerFS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS2b.Checked Or PlayerFS3b.Checked Or PlayerFS4b.Checked Or PlayerFS5b.Checked Or PlayerFS6b.Checked Or PlayerFS8b.Checked) Then
                ' Reached only when PlayerFS1b to PlayerFS6b and PlayerFS8b all read Unchecked. Of
                ' the eight assignments, only the one for PlayerFS7b can change anything, and only
                ' when it is Indeterminate.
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
    ''' Completes the FS-b rule from PlayerFS8b's side, with the same two branches and PlayerFS8b
    ''' left out of both the cleared list and the ElseIf test.
    ''' </summary>
    Private Sub PlayerFS8b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerFS8b.CheckedChanged
        Try
            If PlayerFS8b.CheckState = CheckState.Checked Then
                PlayerFS1b.CheckState = CheckState.Unchecked
                PlayerFS2b.CheckState = CheckState.Unchecked
                PlayerFS3b.CheckState = CheckState.Unchecked
                PlayerFS4b.CheckState = CheckState.Unchecked
                PlayerFS5b.CheckState = CheckState.Unchecked
                PlayerFS6b.CheckState = CheckState.Unchecked
                ' If PlayerFS7b held the old tick, its handler runs from this line and makes no
                ' change, because its ElseIf sees PlayerFS8b.Checked True.
                PlayerFS7b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerFS1b.Checked Or PlayerFS2b.Checked Or PlayerFS3b.Checked Or PlayerFS4b.Checked Or PlayerFS5b.Checked Or PlayerFS6b.Checked Or PlayerFS7b.Checked) Then
                ' As in the other resets, this path can only move an Indeterminate PlayerFS8b to
                ' Unchecked, since every sibling already reads Unchecked.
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

#End Region
#Region "In List Player Section 2"

    ''' <summary>
    ''' Applies the single-choice rule to PlayerIS1 to PlayerIS8 from PlayerIS1's side. These boxes
    ''' have no b suffix and form their own group, so a tick here leaves the IS-b and FS-b boxes
    ''' untouched.
    ''' </summary>
    Private Sub PlayerIS1_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS1.CheckedChanged
        Try
            ' Example: with PlayerIS4 ticked, the user ticks PlayerIS1. Of the seven assignments
            ' below, only PlayerIS4's changes a state, and it calls PlayerIS4_CheckedChanged
            ' before PlayerIS5 is cleared.
            If PlayerIS1.CheckState = CheckState.Checked Then
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                ' Inside that nested call PlayerIS4 reads Unchecked and PlayerIS1.Checked reads
                ' True, so its ElseIf fails. The outer handler then goes on to PlayerIS5 through
                ' PlayerIS8, which are already Unchecked.
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS2.Checked Or PlayerIS3.Checked Or PlayerIS4.Checked Or PlayerIS5.Checked Or PlayerIS6.Checked Or PlayerIS7.Checked Or PlayerIS8.Checked) Then
                ' Covers Unchecked and Indeterminate when no other IS box is ticked. PlayerIS1
                ' is included so that an Indeterminate box ends up Unchecked like the others.
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS2's copy of the IS-group rule. Its Checked branch clears every IS box but PlayerIS2,
    ''' and its ElseIf tests the same seven boxes.
    ''' </summary>
    Private Sub PlayerIS2_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS2.CheckedChanged
        Try
            ' The If tests CheckState while the ElseIf tests Checked. The two disagree only for
            ' Indeterminate, which fails the If for this box but counts as a tick for a sibling.
            If PlayerIS2.CheckState = CheckState.Checked Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS3.Checked Or PlayerIS4.Checked Or PlayerIS5.Checked Or PlayerIS6.Checked Or PlayerIS7.Checked Or PlayerIS8.Checked) Then
                ' No guard against re-entry is needed here. Any box this reset does change raises
                ' a handler that comes back to its own ElseIf, finds no tick and makes only no-op
                ' assignments.
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS3's copy of the IS-group rule, sparing PlayerIS3 in the Checked branch and leaving
    ''' it out of the ElseIf test.
    ''' </summary>
    Private Sub PlayerIS3_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS3.CheckedChanged
        Try
            If PlayerIS3.CheckState = CheckState.Checked Then
                ' The order of these assignments does not change the result. Whichever sibling
                ' held the tick is cleared, and its nested handler always sees PlayerIS3 already
                ' Checked.
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS2.Checked Or PlayerIS4.Checked Or PlayerIS5.Checked Or PlayerIS6.Checked Or PlayerIS7.Checked Or PlayerIS8.Checked) Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS4's copy of the rule. Example: with PlayerIS1 ticked, ticking PlayerIS4 clears
    ''' PlayerIS1, whose handler sees PlayerIS4.Checked True and does nothing further.
    ''' </summary>
    Private Sub PlayerIS4_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS4.CheckedChanged
        Try
            If PlayerIS4.CheckState = CheckState.Checked Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS2.Checked Or PlayerIS3.Checked Or PlayerIS5.Checked Or PlayerIS6.Checked Or PlayerIS7.Checked Or PlayerIS8.Checked) Then
                ' Example: unticking PlayerIS4 when it held the only tick lands here. Every
                ' assignment is a no-op, so the group simply ends with no box ticked.
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS5's copy of the rule, with PlayerIS5 spared in the Checked branch and left out of
    ''' the ElseIf test.
    ''' </summary>
    Private Sub PlayerIS5_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS5.CheckedChanged
        Try
            ' Every assignment in these handlers sets Unchecked, so no handler here ever ticks a
            ' box. The nested calls these assignments cause can therefore only take the ElseIf
            ' path.
            If PlayerIS5.CheckState = CheckState.Checked Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS2.Checked Or PlayerIS3.Checked Or PlayerIS4.Checked Or PlayerIS6.Checked Or PlayerIS7.Checked Or PlayerIS8.Checked) Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS6's copy of the IS-group rule.
    ''' </summary>
    Private Sub PlayerIS6_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS6.CheckedChanged
        Try
            If PlayerIS6.CheckState = CheckState.Checked Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                ' If PlayerIS8 held the old tick, it is cleared at this last step.
                ' PlayerIS8_CheckedChanged then changes nothing, because PlayerIS6 already reads
                ' Checked.
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS2.Checked Or PlayerIS3.Checked Or PlayerIS4.Checked Or PlayerIS5.Checked Or PlayerIS7.Checked Or PlayerIS8.Checked) Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This handler sits ahead of PlayerIS7's in the file, which has no effect, because the Handles
    ''' clause ties each handler to its own box whatever the order.
    ''' </summary>
    Private Sub PlayerIS8_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS8.CheckedChanged
        Try
            If PlayerIS8.CheckState = CheckState.Checked Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS2.Checked Or PlayerIS3.Checked Or PlayerIS4.Checked Or PlayerIS5.Checked Or PlayerIS6.Checked Or PlayerIS7.Checked) Then
                ' With no other IS box ticked, this reset can only move an Indeterminate PlayerIS8
                ' to Unchecked. That change raises this handler once more, and the second run then
                ' stops.
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS7's copy of the rule, completing the eight IS handlers.
    ''' </summary>
    Private Sub PlayerIS7_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS7.CheckedChanged
        Try
            If PlayerIS7.CheckState = CheckState.Checked Then
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1.Checked Or PlayerIS2.Checked Or PlayerIS3.Checked Or PlayerIS4.Checked Or PlayerIS5.Checked Or PlayerIS6.Checked Or PlayerIS8.Checked) Then
                ' As in the other IS resets, the seven siblings already read Unchecked here, so
                ' only PlayerIS7 itself can change.
                PlayerIS1.CheckState = CheckState.Unchecked
                PlayerIS2.CheckState = CheckState.Unchecked
                PlayerIS3.CheckState = CheckState.Unchecked
                PlayerIS4.CheckState = CheckState.Unchecked
                PlayerIS5.CheckState = CheckState.Unchecked
                PlayerIS6.CheckState = CheckState.Unchecked
                PlayerIS7.CheckState = CheckState.Unchecked
                PlayerIS8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region
#Region "Not In List Player Section 1"
    ''' <summary>
    ''' Applies the single-choice rule to PlayerIS1b to PlayerIS8b, from PlayerIS1b's side. Ticking
    ''' it clears the other seven b boxes, and any other change clears all eight when no other b
    ''' box is ticked.
    ''' </summary>
    Private Sub PlayerIS1b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS1b.CheckedChanged
        Try
            ' Example: with PlayerIS3b ticked, ticking PlayerIS1b clears PlayerIS3b here.
            ' PlayerIS3b's handler then sees PlayerIS1b.Checked True in its ElseIf and leaves the
            ' group alone.
            If PlayerIS1b.CheckState = CheckState.Checked Then
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS2b.Checked Or PlayerIS3b.Checked Or PlayerIS4b.Checked Or PlayerIS5b.Checked Or PlayerIS6b.Checked Or PlayerIS7b.Checked Or PlayerIS8b.Checked) Then
                ' PlayerIS1b is reset too, so an Indeterminate PlayerIS1b ends Unchecked. That
                ' change reruns this handler, which finds nothing left to clear.
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS2b's copy of the IS-b rule. Its Checked branch spares PlayerIS2b, and its ElseIf
    ''' leaves PlayerIS2b out of the test.
    ''' </summary>
    Private Sub PlayerIS2b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS2b.CheckedChanged
        Try
            If PlayerIS2b.CheckState = CheckState.Checked Then
                ' Clearing PlayerIS1b here runs PlayerIS1b_CheckedChanged only if PlayerIS1b was
                ' ticked. That handler then sees PlayerIS2b.Checked True and keeps the new tick.
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS3b.Checked Or PlayerIS4b.Checked Or PlayerIS5b.Checked Or PlayerIS6b.Checked Or PlayerIS7b.Checked Or PlayerIS8b.Checked) Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS3b's copy of the IS-b rule.
    ''' </summary>
    Private Sub PlayerIS3b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS3b.CheckedChanged
        Try
            ' Reverse of the example in PlayerIS1b_CheckedChanged: with PlayerIS1b ticked, ticking
            ' PlayerIS3b clears PlayerIS1b, and PlayerIS1b's handler then finds PlayerIS3b ticked
            ' and stops.
            If PlayerIS3b.CheckState = CheckState.Checked Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS2b.Checked Or PlayerIS4b.Checked Or PlayerIS5b.Checked Or PlayerIS6b.Checked Or PlayerIS7b.Checked Or PlayerIS8b.Checked) Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS4b's copy of the IS-b rule, sparing PlayerIS4b in the Checked branch and leaving it
    ''' out of the ElseIf test.
    ''' </summary>
    Private Sub PlayerIS4b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS4b.CheckedChanged
        Try
            If PlayerIS4b.CheckState = CheckState.Checked Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS2b.Checked Or PlayerIS3b.Checked Or PlayerIS5b.Checked Or PlayerIS6b.Checked Or PlayerIS7b.Checked Or PlayerIS8b.Checked) Then
                ' Reached only when PlayerIS1b to PlayerIS3b and PlayerIS5b to PlayerIS8b all read
                ' Unchecked, so these lines change at most an Indeterminate PlayerIS4b.
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' PlayerIS5b's copy of the IS-b rule, with the same two branches as the IS-b handlers above
    ''' it.
    ''' </summary>
    Private Sub PlayerIS5b_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerIS5b.CheckedChanged
        Try
            ' Example: ticking PlayerIS5b while PlayerIS2b is ticked clears PlayerIS2b.
            ' PlayerIS2b's handler then sees PlayerIS5b.Checked True and leaves PlayerIS5b as the
            ' only tick.
            If PlayerIS5b.CheckState = CheckState.Checked Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS2b.Checked Or PlayerIS3b.Checked Or PlayerIS4b.Checked Or PlayerIS6b.Checked Or PlayerIS7b.Checked Or PlayerIS8b.Checked) Then
                ' As in every reset here, the seven siblings already read Unchecked. Only an
                ' Indeterminate PlayerIS5b is changed, and that rerun of this handler ends after
                ' one more pass of no-op assignments.
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#End Region

End Class
