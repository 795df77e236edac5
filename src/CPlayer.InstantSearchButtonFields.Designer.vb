Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field here is declared WithEvents. Any method whose Handles clause names one
    ''' of these fields is attached to that control when the field is assigned, and detached when
    ''' the field is reassigned or set to Nothing. Renaming or removing a field therefore breaks
    ''' those Handles clauses at compile time. Because the fields are Friend, other code in the same
    ''' assembly can also reference them, so a rename reaches beyond this form.
    ''' </summary>
    Friend WithEvents indexsearchbtn3 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn8 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn7 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn6 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn5 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn4 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn2 As System.Windows.Forms.PictureBox
    Friend WithEvents picturesearchbtn3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents searchButton8 As System.Windows.Forms.PictureBox
    Friend WithEvents searchButton7 As System.Windows.Forms.PictureBox
    Friend WithEvents searchButton6 As System.Windows.Forms.PictureBox
    Friend WithEvents searchButton5 As System.Windows.Forms.PictureBox
    Friend WithEvents searchButton4 As System.Windows.Forms.PictureBox
    Friend WithEvents searchButton3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GfUp As System.Windows.Forms.PictureBox
    Friend WithEvents TIClosebtn2 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic8 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic7 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic6 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic5 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents PNClosebtn As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents CSPanelClosebtn As System.Windows.Forms.PictureBox
    Friend WithEvents fake As System.Windows.Forms.Label
    Friend WithEvents fake2 As System.Windows.Forms.Label
    Friend WithEvents fake3 As System.Windows.Forms.Label
    Friend WithEvents fake4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The check boxes come in sets that share a prefix, with suffixes 1 to 8 for the eight slots.
    ''' Keep each slot's suffix the same across every set when adding or renaming boxes, so a slot's
    ''' options stay paired by name.
    ''' </summary>
    Friend WithEvents PlayerIS8 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS7 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS6 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS5 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS4 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS3 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS2 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerIS1 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS8 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS7 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS6 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS5 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS4 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS3 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS2 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerFS1 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerSs8 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerSs7 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerSs6 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerSs5 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerSs4 As System.Windows.Forms.CheckBox
End Class
