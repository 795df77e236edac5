' Turns a pick in each of nine lists, ComboBox7 to ComboBox15, into a capital letter from A to Z
' and shows it twice, in that list's NL control and in its sb control. Each handler is wired by a
' Handles clause and reads its own list's SelectedIndex once in a Select Case. It then writes the
' matching letter to NL, copies NL's text into sb and sets sb visible. No handler reads or writes
' another list's controls, so the nine share no state and may run in any order. Nothing here hides
' an sb control or clears a letter, so each pair keeps the letter from its list's last pick in 0
' to 25.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the letter for the current choice of ComboBox7 in NL7 and sb7. The letter follows the
    ''' entry's position in the list, not its text: index n gives the (n+1)th letter, so 0 gives A,
    ''' 4 gives E and 25 gives Z. Reordering the entries, or inserting one, shifts every letter from
    ''' that point on.
    ''' </summary>
    Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, for example after the items are cleared or
        ' the index is set to -1 in code. No case matches then, so NL7 and sb7 keep the previous
        ' letter, and sb7 stays visible if it was already shown. An index of 26 or more is ignored
        ' the same way.
        Select Case ComboBox7.SelectedIndex
            ' Every branch below runs the same three steps in the same order and differs only in
            ' the quoted letter. A change to that pattern must therefore be made in all 26
            ' branches here and again in each of the eight handlers that follow, or the lists will
            ' start to behave differently from one another.
            Case 0
                ' The label is written before the copy so that sb7 gets the new letter. With the
                ' two lines swapped, the box would show the letter from the previous pick.
                NL7.Text = "A"
                ' sb7 is a TextBox, so the user may type over it. The next pick in ComboBox7
                ' replaces whatever was typed.
                sb7.Text = NL7.Text
                ' Visibility is only ever turned on here. No branch hides sb7, so once shown it
                ' stays shown through later picks, including a cleared selection.
                sb7.Visible = True
            Case 1
                ' Each letter written here is a single uppercase character, so code elsewhere that
                ' compares NL7.Text or sb7.Text with a letter sees "B" for index 1, not "b".
                NL7.Text = "B"
                ' Copying from NL7 instead of repeating "B" means the quoted letter on the line
                ' above is the only place that decides what both controls show for index 1.
                sb7.Text = NL7.Text
                ' When sb7 is already visible this assignment has no effect; it makes a difference
                ' only on a pick that finds sb7 hidden.
                sb7.Visible = True
            Case 2
                NL7.Text = "C"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 3
                NL7.Text = "D"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 4
                NL7.Text = "E"
                sb7.Text = NL7.Text
                sb7.Visible = True
            ' With a five-entry list the picks reach only indexes 0 to 4, so this F branch and
            ' every later one never run and NL7 can show only A to E.
            Case 5
                NL7.Text = "F"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 6
                NL7.Text = "G"
                sb7.Text = NL7.Text
                sb7.Visible = True
            ' Index 7 is the eighth entry: counting A at 0, B at 1 and so on, H sits at 7.
            Case 7
                NL7.Text = "H"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 8
                NL7.Text = "I"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 9
                NL7.Text = "J"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 10
                NL7.Text = "K"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 11
                NL7.Text = "L"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 12
                NL7.Text = "M"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 13
                NL7.Text = "N"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 14
                NL7.Text = "O"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 15
                NL7.Text = "P"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 16
                NL7.Text = "Q"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 17
                NL7.Text = "R"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 18
                NL7.Text = "S"
                sb7.Text = NL7.Text
                sb7.Visible = True
            ' Index 19 gives T, the 20th letter; in every branch the letter's place in the
            ' alphabet is one more than the index.
            Case 19
                NL7.Text = "T"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 20
                NL7.Text = "U"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 21
                NL7.Text = "V"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 22
                NL7.Text = "W"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 23
                NL7.Text = "X"
                sb7.Text = NL7.Text
                sb7.Visible = True
            Case 24
                NL7.Text = "Y"
                sb7.Text = NL7.Text
                sb7.Visible = True
            ' Case 25 is the last letter. In a list with more than 26 entries, the entries after
            ' the 26th change nothing.
            Case 25
                ' Z is reached only when ComboBox7 holds at least 26 entries; a list of exactly 25
                ' tops out at index 24 and shows Y for its last entry.
                NL7.Text = "Z"
                sb7.Text = NL7.Text
                sb7.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping as the ComboBox7 handler, applied to NL8 and sb8. The event also fires when
    ''' SelectedIndex is set from code, so a choice restored that way fills and shows sb8 just as a
    ''' click does.
    ''' </summary>
    Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' An index of -1, or one outside 0 to 25, matches no case and leaves NL8 and sb8
        ' unchanged.
        Select Case ComboBox8.SelectedIndex
            ' Select Case runs only the first Case equal to SelectedIndex, and each value from 0
            ' to 25 appears once. The order of these blocks therefore does not change which letter
            ' is shown: an index of 2 reaches the C branch wherever that block sits.
            Case 0
                ' NL8 is set first because sb8 copies from it on the next line.
                NL8.Text = "A"
                ' Because sb8 takes its text from NL8, changing the quoted A on the line above to
                ' another letter changes what both controls show for the first entry, with no
                ' second edit.
                sb8.Text = NL8.Text
                ' Only sb8 is shown here; the sb controls of the other lists keep whatever
                ' visibility their own handlers gave them.
                sb8.Visible = True
            ' An entry inserted at the top of ComboBox8 moves the former first entry from index 0
            ' to 1, so that entry shows B instead of A afterwards.
            Case 1
                NL8.Text = "B"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 2
                NL8.Text = "C"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 3
                NL8.Text = "D"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 4
                NL8.Text = "E"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 5
                NL8.Text = "F"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 6
                NL8.Text = "G"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 7
                NL8.Text = "H"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 8
                NL8.Text = "I"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 9
                NL8.Text = "J"
                sb8.Text = NL8.Text
                sb8.Visible = True
            ' Index 10 is the eleventh entry and gives K.
            Case 10
                NL8.Text = "K"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 11
                NL8.Text = "L"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 12
                NL8.Text = "M"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 13
                NL8.Text = "N"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 14
                NL8.Text = "O"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 15
                NL8.Text = "P"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 16
                NL8.Text = "Q"
                sb8.Text = NL8.Text
                sb8.Visible = True
            ' Index 17 gives R, seventeen letters after A.
            Case 17
                NL8.Text = "R"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 18
                NL8.Text = "S"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 19
                NL8.Text = "T"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 20
                NL8.Text = "U"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 21
                NL8.Text = "V"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 22
                NL8.Text = "W"
                sb8.Text = NL8.Text
                sb8.Visible = True
            ' Index 23 gives X; counting back from Z at 25, Y is at 24 and X at 23.
            Case 23
                NL8.Text = "X"
                sb8.Text = NL8.Text
                sb8.Visible = True
            Case 24
                NL8.Text = "Y"
                sb8.Text = NL8.Text
                sb8.Visible = True
            ' Index 25 is the 26th entry, so ComboBox8 must hold at least that many entries for a
            ' pick to show Z.
            Case 25
                NL8.Text = "Z"
                sb8.Text = NL8.Text
                sb8.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox9, writing only to NL9 and sb9. Index 12 gives M, the 13th letter.
    ''' </summary>
    Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' With no selection, or an index past 25, NL9 and sb9 keep their previous letter and
        ' visibility.
        Select Case ComboBox9.SelectedIndex
            ' The Sub has no access modifier, which makes it Public in Visual Basic. Because
            ' sender and e are never read, other code in the class can run this mapping by calling
            ' it with Nothing for both arguments, and the result then depends only on
            ' ComboBox9.SelectedIndex at that moment.
            Case 0
                ' The label must be set before the copy, or sb9 would get the old letter.
                NL9.Text = "A"
                ' sb9 mirrors NL9 only at this moment; if other code changes NL9 later, sb9 keeps
                ' the old letter until a new pick in ComboBox9 lands on an index from 0 to 25.
                sb9.Text = NL9.Text
                ' This line runs on every matched pick, and since it only ever sets True, sb9's
                ' hidden state can end here but never comes back through this handler.
                sb9.Visible = True
            ' Index 1 gives B; the same item moved to third place would reach Case 2 and give C.
            Case 1
                NL9.Text = "B"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 2
                NL9.Text = "C"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 3
                NL9.Text = "D"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 4
                NL9.Text = "E"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 5
                NL9.Text = "F"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 6
                NL9.Text = "G"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 7
                NL9.Text = "H"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 8
                NL9.Text = "I"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 9
                NL9.Text = "J"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 10
                NL9.Text = "K"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 11
                NL9.Text = "L"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 12
                NL9.Text = "M"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 13
                NL9.Text = "N"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 14
                NL9.Text = "O"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 15
                NL9.Text = "P"
                sb9.Text = NL9.Text
                sb9.Visible = True
            ' Index 16 gives Q, the 17th letter; P closes the first sixteen entries at index 15.
            Case 16
                NL9.Text = "Q"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 17
                NL9.Text = "R"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 18
                NL9.Text = "S"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 19
                NL9.Text = "T"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 20
                NL9.Text = "U"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 21
                NL9.Text = "V"
                sb9.Text = NL9.Text
                sb9.Visible = True
            ' Index 22 is the 23rd entry and gives W, three places before Z.
            Case 22
                NL9.Text = "W"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 23
                NL9.Text = "X"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 24
                NL9.Text = "Y"
                sb9.Text = NL9.Text
                sb9.Visible = True
            Case 25
                NL9.Text = "Z"
                sb9.Text = NL9.Text
                sb9.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox10, writing only to NL10 and sb10. The positional rule holds: index
    ''' 9 gives J.
    ''' </summary>
    Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        ' Unmatched indexes, including -1, change neither NL10 nor sb10.
        Select Case ComboBox10.SelectedIndex
            ' The Select reads ComboBox10.SelectedIndex once and goes to the Case with that value;
            ' a reading of 3, for example, goes straight to the D branch without testing any other
            ' branch's statements.
            Case 0
                ' NL10 is written first so that sb10 copies the new letter.
                NL10.Text = "A"
                ' The copy takes NL10's current text, so at this point sb10 holds A whatever it
                ' held before the pick.
                sb10.Text = NL10.Text
                ' sb10 is shown on every matched pick, so after the first one the only thing later
                ' picks change in sb10 is its letter.
                sb10.Visible = True
            Case 1
                NL10.Text = "B"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 2
                NL10.Text = "C"
                sb10.Text = NL10.Text
                sb10.Visible = True
            ' Index 3 gives D, the fourth letter.
            Case 3
                NL10.Text = "D"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 4
                NL10.Text = "E"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 5
                NL10.Text = "F"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 6
                NL10.Text = "G"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 7
                NL10.Text = "H"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 8
                NL10.Text = "I"
                sb10.Text = NL10.Text
                sb10.Visible = True
            ' ComboBox10's letter table is its own copy: changing the letter for a position here
            ' leaves the same position in the other eight lists unchanged.
            Case 9
                NL10.Text = "J"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 10
                NL10.Text = "K"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 11
                NL10.Text = "L"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 12
                NL10.Text = "M"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 13
                NL10.Text = "N"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 14
                NL10.Text = "O"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 15
                NL10.Text = "P"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 16
                NL10.Text = "Q"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 17
                NL10.Text = "R"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 18
                NL10.Text = "S"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 19
                NL10.Text = "T"
                sb10.Text = NL10.Text
                sb10.Visible = True
            ' Index 20 gives U, the 21st letter.
            Case 20
                NL10.Text = "U"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 21
                NL10.Text = "V"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 22
                NL10.Text = "W"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 23
                NL10.Text = "X"
                sb10.Text = NL10.Text
                sb10.Visible = True
            Case 24
                NL10.Text = "Y"
                sb10.Text = NL10.Text
                sb10.Visible = True
            ' Index 25 is the largest value any Case here accepts, so Z is the highest letter sb10
            ' can show.
            Case 25
                NL10.Text = "Z"
                sb10.Text = NL10.Text
                sb10.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox11, writing only to NL11 and sb11. sender and e are not used, so
    ''' this handler cannot serve another list through its Handles clause without rewriting the
    ''' names inside.
    ''' </summary>
    Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        ' An index of -1 or above 25 leaves NL11 and sb11 as they were.
        Select Case ComboBox11.SelectedIndex
            ' A pick in ComboBox11 changes only NL11 and sb11; the letters that ComboBox10 and
            ' ComboBox12 set in their own pairs stay as they were.
            Case 0
                ' The label is assigned before the box copies from it.
                NL11.Text = "A"
                ' After this copy NL11 and sb11 hold the same letter, but this handler does
                ' nothing to keep them equal afterwards; a later change to either is not carried
                ' over to the other.
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 1
                NL11.Text = "B"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 2
                NL11.Text = "C"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 3
                NL11.Text = "D"
                sb11.Text = NL11.Text
                sb11.Visible = True
            ' Index 4 gives E; if the list holds exactly five entries, this is the last branch it
            ' can reach.
            Case 4
                NL11.Text = "E"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 5
                NL11.Text = "F"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 6
                NL11.Text = "G"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 7
                NL11.Text = "H"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 8
                NL11.Text = "I"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 9
                NL11.Text = "J"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 10
                NL11.Text = "K"
                sb11.Text = NL11.Text
                sb11.Visible = True
            ' Index 11 gives L, the twelfth letter, halfway between A at 0 and W at 22.
            Case 11
                NL11.Text = "L"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 12
                NL11.Text = "M"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 13
                NL11.Text = "N"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 14
                NL11.Text = "O"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 15
                NL11.Text = "P"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 16
                NL11.Text = "Q"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 17
                NL11.Text = "R"
                sb11.Text = NL11.Text
                sb11.Visible = True
            ' Index 18 is the 19th entry and gives S.
            Case 18
                NL11.Text = "S"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 19
                NL11.Text = "T"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 20
                NL11.Text = "U"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 21
                NL11.Text = "V"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 22
                NL11.Text = "W"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 23
                NL11.Text = "X"
                sb11.Text = NL11.Text
                sb11.Visible = True
            Case 24
                NL11.Text = "Y"
                sb11.Text = NL11.Text
                sb11.Visible = True
            ' Index 25, the 26th entry, is the last position with a letter; the branches cover 0
            ' to 25 with no gaps, so every index in that range writes one.
            Case 25
                NL11.Text = "Z"
                sb11.Text = NL11.Text
                ' Setting Visible on an sb11 that is already shown leaves it as it is, so a run of
                ' picks in ComboBox11 changes only the letter.
                sb11.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox12, writing only to NL12 and sb12. Index 20 gives U.
    ''' </summary>
    Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        ' Unmatched indexes leave NL12 and sb12 unchanged, and sb12 is never hidden here.
        Select Case ComboBox12.SelectedIndex
            ' The Handles clause ties this handler to ComboBox12 alone, and Visual Basic accepts
            ' that clause only while ComboBox12 is a WithEvents member of this class, so renaming
            ' or redeclaring that field affects this handler too.
            Case 0
                ' NL12 is set first because sb12 copies from it.
                NL12.Text = "A"
                ' Reading NL12.Text back rather than writing "A" a second time keeps the pair
                ' consistent by construction: one quoted letter per branch decides both controls.
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 1
                NL12.Text = "B"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 2
                NL12.Text = "C"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 3
                NL12.Text = "D"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 4
                NL12.Text = "E"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 5
                NL12.Text = "F"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 6
                NL12.Text = "G"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 7
                NL12.Text = "H"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 8
                NL12.Text = "I"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 9
                NL12.Text = "J"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 10
                NL12.Text = "K"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 11
                NL12.Text = "L"
                sb12.Text = NL12.Text
                sb12.Visible = True
            ' Index 12 gives M, the 13th letter and the last of the first half of the alphabet.
            Case 12
                NL12.Text = "M"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 13
                NL12.Text = "N"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 14
                NL12.Text = "O"
                sb12.Text = NL12.Text
                sb12.Visible = True
            ' Index 15 gives P; a sixteen-entry ComboBox12 reaches no branch past this one, so Q
            ' to Z stay unused.
            Case 15
                NL12.Text = "P"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 16
                NL12.Text = "Q"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 17
                NL12.Text = "R"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 18
                NL12.Text = "S"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 19
                NL12.Text = "T"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 20
                NL12.Text = "U"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 21
                NL12.Text = "V"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 22
                NL12.Text = "W"
                sb12.Text = NL12.Text
                sb12.Visible = True
            ' Index 23 gives X, two places before Z.
            Case 23
                NL12.Text = "X"
                sb12.Text = NL12.Text
                sb12.Visible = True
            Case 24
                NL12.Text = "Y"
                sb12.Text = NL12.Text
                sb12.Visible = True
            ' At index 25 both NL12 and sb12 end up holding Z, the last letter this handler can
            ' write.
            Case 25
                NL12.Text = "Z"
                sb12.Text = NL12.Text
                sb12.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox13, writing only to NL13 and sb13. The letter depends on the item's
    ''' position, not its text.
    ''' </summary>
    Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        ' An index of -1, or one outside 0 to 25, makes no change to NL13 or sb13.
        Select Case ComboBox13.SelectedIndex
            ' Reaching Case 0 needs ComboBox13 to hold at least one entry; an empty list reports
            ' -1 and passes every branch by.
            Case 0
                ' The label is written before the copy so that sb13 matches it.
                NL13.Text = "A"
                ' sb13 agrees with NL13 right after this line, but a later change to NL13 made
                ' outside this handler is not copied over until ComboBox13 moves to a new index in
                ' range.
                sb13.Text = NL13.Text
                ' Each of the 26 branches ends with this same assignment, so every matched pick
                ' leaves sb13 shown whatever its state before.
                sb13.Visible = True
            Case 1
                NL13.Text = "B"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 2
                NL13.Text = "C"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 3
                NL13.Text = "D"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 4
                NL13.Text = "E"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 5
                NL13.Text = "F"
                sb13.Text = NL13.Text
                sb13.Visible = True
            ' Index 6 gives G, the seventh letter.
            Case 6
                NL13.Text = "G"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 7
                NL13.Text = "H"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 8
                NL13.Text = "I"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 9
                NL13.Text = "J"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 10
                NL13.Text = "K"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 11
                NL13.Text = "L"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 12
                NL13.Text = "M"
                sb13.Text = NL13.Text
                sb13.Visible = True
            ' Index 13 gives N; entries 0 to 12 cover A to M, so N opens the second half of the
            ' alphabet.
            Case 13
                NL13.Text = "N"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 14
                NL13.Text = "O"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 15
                NL13.Text = "P"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 16
                NL13.Text = "Q"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 17
                NL13.Text = "R"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 18
                NL13.Text = "S"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 19
                NL13.Text = "T"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 20
                NL13.Text = "U"
                sb13.Text = NL13.Text
                sb13.Visible = True
            ' Index 21 gives V, the 22nd letter.
            Case 21
                NL13.Text = "V"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 22
                NL13.Text = "W"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 23
                NL13.Text = "X"
                sb13.Text = NL13.Text
                sb13.Visible = True
            Case 24
                NL13.Text = "Y"
                sb13.Text = NL13.Text
                sb13.Visible = True
            ' Index 25 gives Z; if ComboBox13 holds exactly 26 entries, its last entry lands here.
            Case 25
                NL13.Text = "Z"
                sb13.Text = NL13.Text
                sb13.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox14, writing only to NL14 and sb14. Index 23 gives X.
    ''' </summary>
    Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        ' With no match, including a cleared selection, NL14 and sb14 keep their last letter and
        ' visibility.
        Select Case ComboBox14.SelectedIndex
            ' Because the letter comes from the index alone, two entries with the same text at
            ' positions 2 and 5 give C and F respectively.
            Case 0
                ' NL14 is assigned first because sb14 takes its value from it.
                NL14.Text = "A"
                ' NL14 and sb14 receive the same string here, so code that reads either control
                ' after a pick in ComboBox14 sees the same letter as long as nothing else has
                ' written to them since.
                sb14.Text = NL14.Text
                ' This line matters only while sb14 is hidden; on later picks the box is already
                ' shown and only its text changes.
                sb14.Visible = True
            Case 1
                NL14.Text = "B"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 2
                NL14.Text = "C"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 3
                NL14.Text = "D"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 4
                NL14.Text = "E"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 5
                NL14.Text = "F"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 6
                NL14.Text = "G"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 7
                NL14.Text = "H"
                sb14.Text = NL14.Text
                sb14.Visible = True
            ' Index 8 gives I, the ninth letter.
            Case 8
                NL14.Text = "I"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 9
                NL14.Text = "J"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 10
                NL14.Text = "K"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 11
                NL14.Text = "L"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 12
                NL14.Text = "M"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 13
                NL14.Text = "N"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 14
                NL14.Text = "O"
                sb14.Text = NL14.Text
                sb14.Visible = True
            ' Index 15 gives P, the sixteenth letter.
            Case 15
                NL14.Text = "P"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 16
                NL14.Text = "Q"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 17
                NL14.Text = "R"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 18
                NL14.Text = "S"
                sb14.Text = NL14.Text
                sb14.Visible = True
            ' Index 19 gives T; entries from 20 on map to U to Z, six letters for six indexes.
            Case 19
                NL14.Text = "T"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 20
                NL14.Text = "U"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 21
                NL14.Text = "V"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 22
                NL14.Text = "W"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 23
                NL14.Text = "X"
                sb14.Text = NL14.Text
                sb14.Visible = True
            Case 24
                NL14.Text = "Y"
                sb14.Text = NL14.Text
                sb14.Visible = True
            ' Index 25 gives Z, so a ComboBox14 with 26 entries maps its first entry to A and its
            ' last to Z, one letter for each.
            Case 25
                NL14.Text = "Z"
                sb14.Text = NL14.Text
                sb14.Visible = True
        End Select

    End Sub
    ''' <summary>
    ''' Same mapping for ComboBox15, writing only to NL15 and sb15. Index 0 gives A and index 25
    ''' gives Z.
    ''' </summary>
    Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        ' An index of -1 or above 25 leaves NL15 and sb15 unchanged, and sb15 stays shown once
        ' shown.
        Select Case ComboBox15.SelectedIndex
            ' Like the other eight handlers, this one keeps no fields of its own; all it leaves
            ' behind is the text of NL15 and sb15 and the visibility of sb15.
            Case 0
                ' The label is written before sb15 copies it, so both hold the same letter.
                NL15.Text = "A"
                sb15.Text = NL15.Text
                ' Setting Visible to True when sb15 is already shown changes nothing, so this line
                ' matters only the first time a pick finds sb15 hidden.
                sb15.Visible = True
            Case 1
                NL15.Text = "B"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 2
                NL15.Text = "C"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 3
                NL15.Text = "D"
                sb15.Text = NL15.Text
                sb15.Visible = True
            ' Index 4 is the fifth entry and gives E.
            Case 4
                NL15.Text = "E"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 5
                NL15.Text = "F"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 6
                NL15.Text = "G"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 7
                NL15.Text = "H"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 8
                NL15.Text = "I"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 9
                NL15.Text = "J"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 10
                NL15.Text = "K"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 11
                NL15.Text = "L"
                sb15.Text = NL15.Text
                sb15.Visible = True
            ' Index 12 gives M; together with the 13 letters N to Z at indexes 13 to 25, the table
            ' covers 26 positions.
            Case 12
                NL15.Text = "M"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 13
                NL15.Text = "N"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 14
                NL15.Text = "O"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 15
                NL15.Text = "P"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 16
                NL15.Text = "Q"
                sb15.Text = NL15.Text
                sb15.Visible = True
            ' Index 17 gives R; the entries at 0 to 16 map to A to Q.
            Case 17
                NL15.Text = "R"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 18
                NL15.Text = "S"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 19
                NL15.Text = "T"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 20
                NL15.Text = "U"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 21
                NL15.Text = "V"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 22
                NL15.Text = "W"
                sb15.Text = NL15.Text
                sb15.Visible = True
            Case 23
                NL15.Text = "X"
                sb15.Text = NL15.Text
                sb15.Visible = True
            ' Index 24 gives Y, the letter that the last entry of a 25-entry list shows.
            Case 24
                NL15.Text = "Y"
                sb15.Text = NL15.Text
                sb15.Visible = True
            ' Case 25 ends the range. Any entry past the 26th in ComboBox15 changes nothing.
            Case 25
                ' With exactly 26 entries in ComboBox15, the last entry lands here and both NL15
                ' and sb15 show Z.
                NL15.Text = "Z"
                sb15.Text = NL15.Text
                ' This is the last statement that runs for a match; the Select then ends and the
                ' handler returns without touching any control outside NL15 and sb15.
                sb15.Visible = True
        End Select
    End Sub
End Class
