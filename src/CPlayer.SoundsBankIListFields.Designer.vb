Imports WMPLib
Partial Class CPlayer
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    Friend WithEvents ListBoxM As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxL As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxK As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxJ As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxI As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxH As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxG As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxF As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxE As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxD As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxC As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxB As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxA As System.Windows.Forms.ListBox
    Friend WithEvents listboxbtnF As System.Windows.Forms.Button
    Friend WithEvents listboxbtnE As System.Windows.Forms.Button
    Friend WithEvents listboxbtnD As System.Windows.Forms.Button
    Friend WithEvents listboxbtnC As System.Windows.Forms.Button
    Friend WithEvents listboxbtnB As System.Windows.Forms.Button
    Friend WithEvents listboxbtnA As System.Windows.Forms.Button
    Friend WithEvents SaveSndsPlaylist As System.Windows.Forms.PictureBox
    Friend WithEvents SoundAssignListBox As ListBox
    Friend WithEvents Button45 As Button
    Friend WithEvents Label304 As Label
    Friend WithEvents SoundsResetAM As Button
    Friend WithEvents listboxbtnM As Button
    Friend WithEvents listboxbtnL As Button
    Friend WithEvents listboxbtnK As Button
    Friend WithEvents listboxbtnJ As Button
    Friend WithEvents listboxbtnI As Button
    Friend WithEvents listboxbtnH As Button
    Friend WithEvents listboxbtnG As Button
    Friend WithEvents Label309 As Label
    Friend WithEvents Label308 As Label
    Friend WithEvents Label307 As Label
    Friend WithEvents Label306 As Label
    Friend WithEvents Label305 As Label
    Friend WithEvents Label303 As Label
    Friend WithEvents Label302 As Label
    Friend WithEvents Label301 As Label
    Friend WithEvents Label300 As Label
    Friend WithEvents Label299 As Label
    Friend WithEvents Label297 As Label
    Friend WithEvents LabelA As Label
    Friend WithEvents Label298 As Label
    Friend WithEvents ListBoxZ As ListBox
    Friend WithEvents ListBoxY As ListBox
#End Region
End Class
