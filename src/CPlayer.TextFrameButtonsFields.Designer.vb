Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextSelectBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextSelectBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextSelectBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextSelectBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextSelectBox8 As System.Windows.Forms.CheckBox

    Friend WithEvents TextSaveBox1 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox2 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox3 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox4 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox5 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox6 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox7 As System.Windows.Forms.Button
    Friend WithEvents TextSaveBox8 As System.Windows.Forms.Button

    Friend WithEvents TextAddBox1 As System.Windows.Forms.Button
    Friend WithEvents TextAddBox3 As System.Windows.Forms.Button
    Friend WithEvents TextAddBox4 As System.Windows.Forms.Button
    Friend WithEvents TextAddBox5 As System.Windows.Forms.Button
    Friend WithEvents TextAddBox6 As System.Windows.Forms.Button
    Friend WithEvents TextAddBox7 As System.Windows.Forms.Button
    Friend WithEvents TextAddBox8 As System.Windows.Forms.Button

    Friend WithEvents TextSavedBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextSavedBox8 As System.Windows.Forms.TextBox

    Friend WithEvents TextSizeBox1 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox2 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox3 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox4 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox5 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox6 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox7 As System.Windows.Forms.Button
    Friend WithEvents TextSizeBox8 As System.Windows.Forms.Button

    Friend WithEvents TextTimingox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextTimingox8 As System.Windows.Forms.TextBox

    Friend WithEvents TextQtyBox1 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox2 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox3 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox4 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox5 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox6 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox7 As System.Windows.Forms.Label
    Friend WithEvents TextQtyBox8 As System.Windows.Forms.Label

    Friend WithEvents TextListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextAddBox2 As System.Windows.Forms.Button
    Friend WithEvents TextListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents TextListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents TextListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents TextListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents TextListBox7 As System.Windows.Forms.ListBox

End Class
