' Shows or hides, as one group, a fixed set of controls that belong to CreatePic1, driven by the
' ViewAllPicinPics check item on this form. A single handler runs each time the item's Checked
' value changes, including when code assigns it. It reads CheckState once and writes the same
' Visible value to fifty picpanel controls, fifty MovingText controls and ten CreateRichTextBox
' controls, in that order. The only state read is the check item's, and the only state written is
' each listed control's Visible flag, so nothing is remembered between calls and the end state
' depends only on the latest CheckState.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''View >> All Picture IN Picture Boxes
    Private Sub ViewAllPicinPics_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAllPicinPics.CheckedChanged
        ' Every assignment sits inside one Try whose Catch does nothing, so an exception on any
        ' line stops the rest of the list silently and leaves earlier lines applied. For example,
        ' if the MovingText20 line threw while showing, all fifty panels and MovingText1 to
        ' MovingText19 would end up visible. MovingText20 onward and the ten rich-text boxes would
        ' keep their previous state, and the check item would still read Checked.
        Try
            ' Only the Checked state shows the items. Unchecked falls through to the Else branch
            ' and hides them, and so would Indeterminate if the box were ever made three-state.
            If (ViewAllPicinPics.CheckState = CheckState.Checked) Then
                ' Visible = True puts a control on screen only when every container above it,
                ' including CreatePic1 itself, is visible too. While CreatePic1 is hidden the
                ' panels stay off screen, and reading their Visible back returns False until
                ' CreatePic1 is shown.
                CreatePic1.picpanel1.Visible = True
                ' Each control is named one by one rather than reached through a collection, so
                ' the upper bound of 50 lives only in these lines. A panel numbered 51 would not
                ' be touched until a line for it is added here and a matching line is added in the
                ' hide branch.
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
                ' Setting Visible to a value the control already has leaves it as it is, so
                ' showing panels that are already visible gives the same end result as the first
                ' time.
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
                ' Once this line runs, all fifty panels have been set before any moving-text item,
                ' so any code reacting to a panel becoming visible sees the moving-text items
                ' still in their old state.
                CreatePic1.picpanel50.Visible = True

                ' Moving-text items 1 to 50 take the same state as the panels, so a checked box
                ' always shows both groups together.
                CreatePic1.MovingText1.Visible = True
                ' If any of these fields is Nothing, reading its Visible member throws
                ' NullReferenceException, which the empty Catch absorbs, leaving this item and
                ' every later one unchanged.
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

                ' The rich-text boxes stop at 10, while the panels and moving-text items run to
                ' 50. The box leaves alone any item numbered past these ranges.
                CreatePic1.CreateRichTextBox1.Visible = True
                ' The rich-text boxes are set last, so they are the group most likely to be left
                ' in their old state if an earlier line throws.
                CreatePic1.CreateRichTextBox2.Visible = True
                CreatePic1.CreateRichTextBox3.Visible = True
                CreatePic1.CreateRichTextBox4.Visible = True
                CreatePic1.CreateRichTextBox5.Visible = True
                CreatePic1.CreateRichTextBox6.Visible = True
                CreatePic1.CreateRichTextBox7.Visible = True
                CreatePic1.CreateRichTextBox8.Visible = True
                CreatePic1.CreateRichTextBox9.Visible = True
                ' This is the final assignment of the show branch, making 110 controls set to True
                ' in total: 50 panels, 50 moving-text items and 10 rich-text boxes.
                CreatePic1.CreateRichTextBox10.Visible = True

            Else
                ' This branch must list exactly the same controls as the branch above. An item
                ' added to one list and not the other could be shown by the box but never hidden
                ' by it, or hidden but never shown.
                CreatePic1.picpanel1.Visible = False
                ' Hiding does not depend on CreatePic1's own state. After this branch each listed
                ' control reads Visible as False whether CreatePic1 is shown or hidden, and
                ' showing CreatePic1 later does not bring these controls back until the box is
                ' checked again.
                CreatePic1.picpanel2.Visible = False
                CreatePic1.picpanel3.Visible = False
                CreatePic1.picpanel4.Visible = False
                CreatePic1.picpanel5.Visible = False
                CreatePic1.picpanel6.Visible = False
                CreatePic1.picpanel7.Visible = False
                CreatePic1.picpanel8.Visible = False
                CreatePic1.picpanel9.Visible = False
                CreatePic1.picpanel10.Visible = False
                CreatePic1.picpanel11.Visible = False
                CreatePic1.picpanel12.Visible = False
                CreatePic1.picpanel13.Visible = False
                CreatePic1.picpanel14.Visible = False
                CreatePic1.picpanel15.Visible = False
                CreatePic1.picpanel16.Visible = False
                CreatePic1.picpanel17.Visible = False
                CreatePic1.picpanel18.Visible = False
                CreatePic1.picpanel19.Visible = False
                CreatePic1.picpanel20.Visible = False
                CreatePic1.picpanel21.Visible = False
                CreatePic1.picpanel22.Visible = False
                CreatePic1.picpanel23.Visible = False
                CreatePic1.picpanel24.Visible = False
                CreatePic1.picpanel25.Visible = False
                ' Hiding a panel also hides anything placed inside it, since a child is drawn only
                ' while its parent is visible.
                CreatePic1.picpanel26.Visible = False
                CreatePic1.picpanel27.Visible = False
                CreatePic1.picpanel28.Visible = False
                CreatePic1.picpanel29.Visible = False
                CreatePic1.picpanel30.Visible = False
                CreatePic1.picpanel31.Visible = False
                CreatePic1.picpanel32.Visible = False
                CreatePic1.picpanel33.Visible = False
                CreatePic1.picpanel34.Visible = False
                CreatePic1.picpanel35.Visible = False
                CreatePic1.picpanel36.Visible = False
                CreatePic1.picpanel37.Visible = False
                CreatePic1.picpanel38.Visible = False
                CreatePic1.picpanel39.Visible = False
                CreatePic1.picpanel40.Visible = False
                CreatePic1.picpanel41.Visible = False
                CreatePic1.picpanel42.Visible = False
                CreatePic1.picpanel43.Visible = False
                CreatePic1.picpanel44.Visible = False
                CreatePic1.picpanel45.Visible = False
                CreatePic1.picpanel46.Visible = False
                CreatePic1.picpanel47.Visible = False
                CreatePic1.picpanel48.Visible = False
                CreatePic1.picpanel49.Visible = False
                ' The hide branch keeps the show branch's order, panels first, so a hide cut short
                ' by an exception leaves the earlier panels hidden and the later items in their
                ' previous state.
                CreatePic1.picpanel50.Visible = False

                ' Moving-text items 1 to 50, matching the show list item for item.
                CreatePic1.MovingText1.Visible = False
                CreatePic1.MovingText2.Visible = False
                CreatePic1.MovingText3.Visible = False
                CreatePic1.MovingText4.Visible = False
                CreatePic1.MovingText5.Visible = False
                CreatePic1.MovingText6.Visible = False
                CreatePic1.MovingText7.Visible = False
                CreatePic1.MovingText8.Visible = False
                CreatePic1.MovingText9.Visible = False
                CreatePic1.MovingText10.Visible = False
                CreatePic1.MovingText11.Visible = False
                CreatePic1.MovingText12.Visible = False
                CreatePic1.MovingText13.Visible = False
                CreatePic1.MovingText14.Visible = False
                CreatePic1.MovingText15.Visible = False
                CreatePic1.MovingText16.Visible = False
                CreatePic1.MovingText17.Visible = False
                CreatePic1.MovingText18.Visible = False
                CreatePic1.MovingText19.Visible = False
                CreatePic1.MovingText20.Visible = False
                CreatePic1.MovingText21.Visible = False
                CreatePic1.MovingText22.Visible = False
                CreatePic1.MovingText23.Visible = False
                CreatePic1.MovingText24.Visible = False
                CreatePic1.MovingText25.Visible = False
                CreatePic1.MovingText26.Visible = False
                CreatePic1.MovingText27.Visible = False
                CreatePic1.MovingText28.Visible = False
                CreatePic1.MovingText29.Visible = False
                CreatePic1.MovingText30.Visible = False
                CreatePic1.MovingText31.Visible = False
                CreatePic1.MovingText32.Visible = False
                CreatePic1.MovingText33.Visible = False
                CreatePic1.MovingText34.Visible = False
                CreatePic1.MovingText35.Visible = False
                CreatePic1.MovingText36.Visible = False
                CreatePic1.MovingText37.Visible = False
                CreatePic1.MovingText38.Visible = False
                CreatePic1.MovingText39.Visible = False
                CreatePic1.MovingText40.Visible = False
                CreatePic1.MovingText41.Visible = False
                CreatePic1.MovingText42.Visible = False
                CreatePic1.MovingText43.Visible = False
                CreatePic1.MovingText44.Visible = False
                CreatePic1.MovingText45.Visible = False
                CreatePic1.MovingText46.Visible = False
                CreatePic1.MovingText47.Visible = False
                CreatePic1.MovingText48.Visible = False
                CreatePic1.MovingText49.Visible = False
                CreatePic1.MovingText50.Visible = False

                ' Rich-text boxes 1 to 10, matching the show list item for item.
                CreatePic1.CreateRichTextBox1.Visible = False
                ' The handler runs only when the Checked value actually changes, so assigning
                ' False to an item that is already unchecked does not reach this branch again, and
                ' controls shown by other code in the meantime stay shown.
                CreatePic1.CreateRichTextBox2.Visible = False
                CreatePic1.CreateRichTextBox3.Visible = False
                CreatePic1.CreateRichTextBox4.Visible = False
                CreatePic1.CreateRichTextBox5.Visible = False
                CreatePic1.CreateRichTextBox6.Visible = False
                CreatePic1.CreateRichTextBox7.Visible = False
                CreatePic1.CreateRichTextBox8.Visible = False
                CreatePic1.CreateRichTextBox9.Visible = False
                ' Unchecking sets all 110 controls to False rather than restoring what each one
                ' was before the box was checked. A control that was already visible before
                ' checking therefore ends up hidden, just like one that checking made visible.
                CreatePic1.CreateRichTextBox10.Visible = False

            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
