' Turns the position chosen in each of nine combo boxes, ComboBox16 to ComboBox24, into one
' capital letter, handling each box's SelectedIndexChanged event on this form. Every handler
' switches on SelectedIndex alone, with positions 0 to 25 in alphabetical order, so position n
' yields the letter at place n plus one in A to Z. Each matched branch takes the same three steps:
' it writes the letter to the NL control with the box's number, copies that control's Text into
' the sb control with the same number, and sets that sb control's Visible to True. The handlers
' share no fields. Each one reads and writes only the controls carrying its own number, so they
' can fire in any order.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the letter for the position picked in ComboBox16 in NL16 and copies it into sb16. Only
    ''' the index is read, never the item text, so the letter depends on position alone: index 0
    ''' gives "A", index 4 gives "E", index 25 gives "Z". If the list items are reordered or
    ''' renamed, the letter shown no longer matches the item the student sees. Setting SelectedIndex
    ''' from code also raises this event, so doing that fills the label and the box just as a
    ''' student's choice does.
    ''' </summary>
    Public Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, such as after the items are cleared or the
        ' index is reset in code. Any index above 25 has no case either. In both situations no
        ' branch runs, so NL16, sb16 and the visibility of sb16 keep whatever they held before.
        Select Case ComboBox16.SelectedIndex
            ' Position 0 is the first entry and gives "A". Positions count from zero, so the tenth
            ' entry, index 9, gives "J" rather than "I".
            Case 0
                ' Assigning Text replaces the whole label text. Moving from index 1 to index 0
                ' therefore leaves NL16 holding "A" alone, not "BA".
                NL16.Text = "A"
                ' The label is written first and the box copies from it, so sb16 always ends with
                ' the same letter as NL16. Swapping these two lines would put the previously shown
                ' letter in the box, one choice behind the label.
                sb16.Text = Me.NL16.Text
                ' Visibility is only ever switched on here. Nothing in this handler hides sb16
                ' again, even when the selection is cleared.
                sb16.Visible = True
            ' Each Case value from 0 to 25 appears exactly once in this Select. So each index in
            ' that range runs exactly one branch, and each letter comes from exactly one index.
            Case 1
                NL16.Text = "B"
                ' The letter is read back from NL16 instead of being written out a second time.
                ' Editing the literal one line above is then enough to change what sb16 receives
                ' as well.
                sb16.Text = Me.NL16.Text
                ' Setting Visible to True again when sb16 is already shown changes nothing. It
                ' only makes a difference on a choice made while sb16 is hidden.
                sb16.Visible = True
            Case 2
                NL16.Text = "C"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 3
                NL16.Text = "D"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 4
                NL16.Text = "E"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 5
                NL16.Text = "F"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 6
                NL16.Text = "G"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 7
                NL16.Text = "H"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            ' A check in the middle of the table: index 8 gives "I", index 13 gives "N" and index
            ' 14 gives "O". Each letter sits at the index plus one in the alphabet.
            Case 8
                NL16.Text = "I"
                ' Me.NL16 and NL16 name the same member of this form, so this line reads exactly
                ' the text assigned on the line before it.
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 9
                NL16.Text = "J"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 10
                NL16.Text = "K"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 11
                NL16.Text = "L"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 12
                NL16.Text = "M"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 13
                NL16.Text = "N"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 14
                NL16.Text = "O"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 15
                NL16.Text = "P"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 16
                NL16.Text = "Q"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 17
                NL16.Text = "R"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 18
                NL16.Text = "S"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 19
                NL16.Text = "T"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            ' Index 20 is the twenty-first entry and gives "U". Stepping from index 20 to 21
            ' rewrites both NL16 and sb16 from "U" to "V" in a single run of this handler.
            Case 20
                NL16.Text = "U"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 21
                NL16.Text = "V"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 22
                NL16.Text = "W"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            Case 23
                NL16.Text = "X"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            ' Index 24 gives "Y". Together with Case 25 below, the branches cover all 26 letters,
            ' indices 0 to 25, with no gap.
            Case 24
                NL16.Text = "Y"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
            ' Last case. In a list with more than 26 entries, the entries past this position
            ' produce no letter and leave the earlier one showing.
            Case 25
                NL16.Text = "Z"
                sb16.Text = Me.NL16.Text
                sb16.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as ComboBox16_SelectedIndexChanged, applied to ComboBox17, NL17 and sb17. Index
    ''' 0 gives "A" and index 25 gives "Z". The label is set before sb17 copies it, so both end with
    ''' the same letter.
    ''' </summary>
    Public Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL17, sb17 and its visibility
        ' unchanged.
        Select Case ComboBox17.SelectedIndex
            ' This handler touches only NL17 and sb17. A choice in ComboBox17 therefore leaves the
            ' letter shown by NL16 and sb16 exactly as it was.
            Case 0
                NL17.Text = "A"
                ' sb17 receives the one-character string just stored in NL17. It ends with exactly
                ' that letter, whatever text it held before this choice.
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 1
                NL17.Text = "B"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 2
                NL17.Text = "C"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 3
                NL17.Text = "D"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 4
                NL17.Text = "E"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 5
                NL17.Text = "F"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 6
                NL17.Text = "G"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 7
                NL17.Text = "H"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 8
                NL17.Text = "I"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 9
                NL17.Text = "J"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            ' Index 10 gives "K", the eleventh letter. The same index gives the same letter in
            ' each of the other eight handlers, since all nine repeat the same mapping.
            Case 10
                NL17.Text = "K"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 11
                NL17.Text = "L"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 12
                NL17.Text = "M"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 13
                NL17.Text = "N"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 14
                NL17.Text = "O"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 15
                NL17.Text = "P"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 16
                NL17.Text = "Q"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 17
                NL17.Text = "R"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 18
                NL17.Text = "S"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 19
                NL17.Text = "T"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 20
                NL17.Text = "U"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 21
                NL17.Text = "V"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 22
                NL17.Text = "W"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 23
                NL17.Text = "X"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            Case 24
                NL17.Text = "Y"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
            ' Index 25 is the highest value with a branch. A list of exactly 26 entries uses every
            ' branch once. SelectedIndex never passes the item count minus one, so a shorter list
            ' can never reach the upper branches through a choice.
            Case 25
                NL17.Text = "Z"
                sb17.Text = Me.NL17.Text
                sb17.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox18, NL18 and sb18. The position n picks the (n+1)th letter, so
    ''' index 7 gives "H". The label is written first so the box copies the new letter.
    ''' </summary>
    Public Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL18, sb18 and its visibility
        ' unchanged.
        Select Case ComboBox18.SelectedIndex
            ' Index 0 gives "A" in ComboBox18 just as in ComboBox16. The letter depends on the
            ' index alone, never on which of the nine boxes raised the event.
            Case 0
                NL18.Text = "A"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 1
                NL18.Text = "B"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 2
                NL18.Text = "C"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 3
                NL18.Text = "D"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 4
                NL18.Text = "E"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 5
                NL18.Text = "F"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 6
                NL18.Text = "G"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 7
                NL18.Text = "H"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 8
                NL18.Text = "I"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 9
                NL18.Text = "J"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            ' Index 10 gives "K" and index 11 gives "L". Counting letters from one, "K" is the
            ' eleventh, which is the index plus one.
            Case 10
                NL18.Text = "K"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 11
                NL18.Text = "L"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 12
                NL18.Text = "M"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 13
                NL18.Text = "N"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            ' Every Case value is a distinct constant, so the branches could appear in any order
            ' without changing which one runs for a given index.
            Case 14
                NL18.Text = "O"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 15
                NL18.Text = "P"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 16
                NL18.Text = "Q"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 17
                NL18.Text = "R"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 18
                NL18.Text = "S"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 19
                NL18.Text = "T"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 20
                NL18.Text = "U"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            ' Index 21 gives "V". Moving the selection from index 21 down to index 0 changes NL18
            ' and sb18 from "V" to "A" in one pass.
            Case 21
                NL18.Text = "V"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 22
                NL18.Text = "W"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 23
                NL18.Text = "X"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 24
                NL18.Text = "Y"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
            Case 25
                ' "Z" is the last letter this handler sets. A list with 26 entries reaches it at
                ' its final entry, index 25.
                NL18.Text = "Z"
                sb18.Text = Me.NL18.Text
                sb18.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox19, NL19 and sb19. Index 0 gives "A" and index 25 gives "Z". Only
    ''' the position counts, not the text of the chosen item.
    ''' </summary>
    Public Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL19, sb19 and its visibility
        ' unchanged.
        Select Case ComboBox19.SelectedIndex
            ' Nothing across the handlers stops two boxes from giving the same letter. Index 4 in
            ' both ComboBox18 and ComboBox19 writes "E" to NL18 and to NL19 alike, and no handler
            ' compares them.
            Case 0
                NL19.Text = "A"
                ' This copy replaces the whole text of sb19. Moving from index 2 to index 3 turns
                ' "C" into "D" rather than adding to it.
                sb19.Text = Me.NL19.Text
                ' This line runs on every matched branch. The first valid choice makes sb19
                ' visible, whether that choice is index 0 or index 25.
                sb19.Visible = True
            Case 1
                NL19.Text = "B"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 2
                NL19.Text = "C"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 3
                NL19.Text = "D"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 4
                NL19.Text = "E"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 5
                NL19.Text = "F"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 6
                NL19.Text = "G"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 7
                NL19.Text = "H"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 8
                NL19.Text = "I"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            ' Index 9 gives "J". Indices 0 to 8 take "A" to "I", so the tenth position holds the
            ' tenth letter.
            Case 9
                NL19.Text = "J"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 10
                NL19.Text = "K"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 11
                NL19.Text = "L"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 12
                NL19.Text = "M"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 13
                NL19.Text = "N"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 14
                NL19.Text = "O"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 15
                NL19.Text = "P"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 16
                NL19.Text = "Q"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 17
                NL19.Text = "R"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 18
                NL19.Text = "S"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 19
                NL19.Text = "T"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 20
                NL19.Text = "U"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 21
                NL19.Text = "V"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 22
                NL19.Text = "W"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 23
                NL19.Text = "X"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            Case 24
                NL19.Text = "Y"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
            ' With fewer than 26 entries in ComboBox19, the highest branches, starting with this
            ' one, cannot be reached by a choice from the list, because SelectedIndex stays below
            ' the item count.
            Case 25
                NL19.Text = "Z"
                sb19.Text = Me.NL19.Text
                sb19.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox20, NL20 and sb20. Index 12 gives "M" and index 13 gives "N". The
    ''' label is set before sb20 copies it.
    ''' </summary>
    Public Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL20, sb20 and its visibility
        ' unchanged.
        Select Case ComboBox20.SelectedIndex
            ' A choice in ComboBox20 writes only NL20 and sb20. The letters already in NL16 to
            ' NL19 and NL21 to NL24 stay as they are.
            Case 0
                NL20.Text = "A"
                ' Me.NL20 and NL20 name the same control, so this line reads back the letter
                ' assigned on the line before.
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 1
                NL20.Text = "B"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 2
                NL20.Text = "C"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 3
                NL20.Text = "D"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 4
                NL20.Text = "E"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 5
                NL20.Text = "F"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 6
                NL20.Text = "G"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 7
                NL20.Text = "H"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 8
                NL20.Text = "I"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 9
                NL20.Text = "J"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            ' Index 10 gives "K". Index 9 above gives "J" and index 11 below gives "L", so the
            ' letter advances by one for each step in the index.
            Case 10
                NL20.Text = "K"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 11
                NL20.Text = "L"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 12
                NL20.Text = "M"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 13
                NL20.Text = "N"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 14
                NL20.Text = "O"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 15
                NL20.Text = "P"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 16
                NL20.Text = "Q"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 17
                NL20.Text = "R"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 18
                NL20.Text = "S"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 19
                NL20.Text = "T"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            ' Index 20 gives "U". The twenty letters "A" to "T" take indices 0 to 19 before it.
            Case 20
                NL20.Text = "U"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 21
                NL20.Text = "V"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 22
                NL20.Text = "W"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 23
                NL20.Text = "X"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 24
                NL20.Text = "Y"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
            Case 25
                NL20.Text = "Z"
                sb20.Text = Me.NL20.Text
                sb20.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox21, NL21 and sb21. Index 0 gives "A" and index 25 gives "Z". sb21
    ''' is made visible on every matched choice and is never hidden here.
    ''' </summary>
    Public Sub ComboBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL21, sb21 and its visibility
        ' unchanged.
        Select Case ComboBox21.SelectedIndex
            ' Index 0 gives "A". With 26 distinct Case values, each of the 26 capital letters
            ' comes from exactly one index in this handler.
            Case 0
                NL21.Text = "A"
                ' sb21 takes a single capital letter, the same one NL21 now holds, and never the
                ' item text of ComboBox21.
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 1
                NL21.Text = "B"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 2
                NL21.Text = "C"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 3
                NL21.Text = "D"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 4
                NL21.Text = "E"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 5
                NL21.Text = "F"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 6
                NL21.Text = "G"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 7
                NL21.Text = "H"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 8
                NL21.Text = "I"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 9
                NL21.Text = "J"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 10
                NL21.Text = "K"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 11
                NL21.Text = "L"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 12
                NL21.Text = "M"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 13
                NL21.Text = "N"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 14
                NL21.Text = "O"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            ' Index 15 gives "P" and index 16 gives "Q". The table follows plain alphabetical
            ' order and skips no letter.
            Case 15
                NL21.Text = "P"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 16
                NL21.Text = "Q"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 17
                NL21.Text = "R"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 18
                NL21.Text = "S"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 19
                NL21.Text = "T"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 20
                NL21.Text = "U"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 21
                NL21.Text = "V"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 22
                NL21.Text = "W"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 23
                NL21.Text = "X"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            Case 24
                NL21.Text = "Y"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
            ' Index 25 gives "Z". Choosing index 24 and then index 25 ends with "Z" in both NL21
            ' and sb21, with "Y" replaced in each.
            Case 25
                NL21.Text = "Z"
                sb21.Text = Me.NL21.Text
                sb21.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox22, NL22 and sb22. The position n picks the (n+1)th letter, so
    ''' index 2 gives "C". The label is written first so the box copies the new letter.
    ''' </summary>
    Public Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL22, sb22 and its visibility
        ' unchanged.
        Select Case ComboBox22.SelectedIndex
            ' Picking index 0 in ComboBox22 after index 0 in ComboBox21 gives "A" in both NL21 and
            ' NL22. No handler checks for a letter already used in another box.
            Case 0
                NL22.Text = "A"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 1
                NL22.Text = "B"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 2
                NL22.Text = "C"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 3
                NL22.Text = "D"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 4
                NL22.Text = "E"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 5
                NL22.Text = "F"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 6
                NL22.Text = "G"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 7
                NL22.Text = "H"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 8
                NL22.Text = "I"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            ' Index 9 gives "J" here, and index 8 above gives "I". Neighbouring entries therefore
            ' never share a letter.
            Case 9
                NL22.Text = "J"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 10
                NL22.Text = "K"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 11
                NL22.Text = "L"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 12
                NL22.Text = "M"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 13
                NL22.Text = "N"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 14
                NL22.Text = "O"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 15
                NL22.Text = "P"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 16
                NL22.Text = "Q"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 17
                NL22.Text = "R"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 18
                NL22.Text = "S"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            ' Index 19 gives "T", the twentieth letter of the alphabet.
            Case 19
                NL22.Text = "T"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 20
                NL22.Text = "U"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 21
                NL22.Text = "V"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 22
                NL22.Text = "W"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 23
                NL22.Text = "X"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 24
                NL22.Text = "Y"
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
            Case 25
                NL22.Text = "Z"
                ' sb22 copies "Z" from NL22 as a one-character string, so after this branch its
                ' text is exactly "Z".
                sb22.Text = Me.NL22.Text
                sb22.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox23, NL23 and sb23. Index 0 gives "A" and index 25 gives "Z". Only
    ''' the position counts, not the text of the chosen item.
    ''' </summary>
    Public Sub ComboBox23_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox23.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL23, sb23 and its visibility
        ' unchanged.
        Select Case ComboBox23.SelectedIndex
            ' Index 0 gives "A". The handler for ComboBox23 reads and writes only the controls
            ' numbered 23, so no choice here affects the letter in NL22 or NL24.
            Case 0
                NL23.Text = "A"
                ' Assigning Text swaps out the old content. sb23 never builds up a string of
                ' letters across repeated choices.
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 1
                NL23.Text = "B"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 2
                NL23.Text = "C"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 3
                NL23.Text = "D"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 4
                NL23.Text = "E"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 5
                NL23.Text = "F"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 6
                NL23.Text = "G"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 7
                NL23.Text = "H"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 8
                NL23.Text = "I"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 9
                NL23.Text = "J"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 10
                NL23.Text = "K"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 11
                NL23.Text = "L"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            ' Index 12 gives "M" and index 13 gives "N", the two letters at the middle of the
            ' 26-letter table.
            Case 12
                NL23.Text = "M"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 13
                NL23.Text = "N"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 14
                NL23.Text = "O"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 15
                NL23.Text = "P"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 16
                NL23.Text = "Q"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 17
                NL23.Text = "R"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 18
                NL23.Text = "S"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 19
                NL23.Text = "T"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 20
                NL23.Text = "U"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 21
                NL23.Text = "V"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 22
                NL23.Text = "W"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            ' Index 23 gives "X", the twenty-fourth letter. Only "Y" at index 24 and "Z" at index
            ' 25 follow it.
            Case 23
                NL23.Text = "X"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 24
                NL23.Text = "Y"
                sb23.Text = Me.NL23.Text
                sb23.Visible = True
            Case 25
                NL23.Text = "Z"
                sb23.Text = Me.NL23.Text
                ' The last branch also sets Visible, so even a first choice of "Z" makes sb23
                ' visible.
                sb23.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for ComboBox24, NL24 and sb24. Index 21 gives "V" and index 22 gives "W". The
    ''' label is set before sb24 copies it, so both end with the same letter.
    ''' </summary>
    Public Sub ComboBox24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox24.SelectedIndexChanged
        ' An index of -1 or above 25 matches no case, which leaves NL24, sb24 and its visibility
        ' unchanged.
        Select Case ComboBox24.SelectedIndex
            ' Index 0 gives "A", the same as index 0 in each of the other eight handlers of this
            ' class.
            Case 0
                NL24.Text = "A"
                ' Me.NL24 is the same control as NL24, so sb24 receives the letter written on the
                ' line above.
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 1
                NL24.Text = "B"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 2
                NL24.Text = "C"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 3
                NL24.Text = "D"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 4
                NL24.Text = "E"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 5
                NL24.Text = "F"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 6
                NL24.Text = "G"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 7
                NL24.Text = "H"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 8
                NL24.Text = "I"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 9
                NL24.Text = "J"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 10
                NL24.Text = "K"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 11
                NL24.Text = "L"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 12
                NL24.Text = "M"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 13
                NL24.Text = "N"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 14
                NL24.Text = "O"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            ' Index 15 gives "P". Switching from index 15 to index 3 changes both NL24 and sb24
            ' from "P" to "D" in one run of this handler.
            Case 15
                NL24.Text = "P"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 16
                NL24.Text = "Q"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 17
                NL24.Text = "R"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 18
                NL24.Text = "S"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 19
                NL24.Text = "T"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 20
                NL24.Text = "U"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 21
                NL24.Text = "V"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 22
                NL24.Text = "W"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 23
                NL24.Text = "X"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            ' Index 24 gives "Y". The letters at indices 24 and 25 end the table, and no branch
            ' follows "Z".
            Case 24
                NL24.Text = "Y"
                sb24.Text = Me.NL24.Text
                sb24.Visible = True
            Case 25
                NL24.Text = "Z"
                sb24.Text = Me.NL24.Text
                ' Like every other branch, this one ends by setting Visible to True. No branch in
                ' any of the nine handlers sets Visible back to False.
                sb24.Visible = True
        End Select
    End Sub
End Class
