Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents cmplayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ChordsDJList1 As System.Windows.Forms.ListBox
    Friend WithEvents ChordsDJList2 As System.Windows.Forms.ListBox
    Friend WithEvents Seleclist As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents playselec1 As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec As System.Windows.Forms.PictureBox
    Friend WithEvents stopselec As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents stopselec2 As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec2 As System.Windows.Forms.PictureBox
    Friend WithEvents playselec2 As System.Windows.Forms.PictureBox
    Friend WithEvents Seleclist2 As System.Windows.Forms.PictureBox
    Friend WithEvents RepeatCB2 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ChordsDJList3 As System.Windows.Forms.ListBox
    Friend WithEvents cmplayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ChordsDJList7 As System.Windows.Forms.ListBox
    Friend WithEvents cmplayer7 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ChordsDJList6 As System.Windows.Forms.ListBox
    Friend WithEvents ChordsDJList5 As System.Windows.Forms.ListBox
    Friend WithEvents cmplayer6 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents playerhide1 As System.Windows.Forms.Button
    Friend WithEvents DjPicbox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SearchPicfiles2 As System.Windows.Forms.Button
    Friend WithEvents playerView1 As System.Windows.Forms.Button
    Friend WithEvents SearchFiles3 As System.Windows.Forms.Button

End Class
