Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    Friend WithEvents SearchPicfiles3 As System.Windows.Forms.Button
    Friend WithEvents stopselec3 As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec3 As System.Windows.Forms.PictureBox
    Friend WithEvents playselec3 As System.Windows.Forms.PictureBox
    Friend WithEvents Selectlist3 As System.Windows.Forms.PictureBox
    Friend WithEvents SearchFiles7 As System.Windows.Forms.Button
    Friend WithEvents SearchPicfiles7 As System.Windows.Forms.Button
    Friend WithEvents RepeatCB7 As System.Windows.Forms.CheckBox
    Friend WithEvents stopselec7 As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec7 As System.Windows.Forms.PictureBox
    Friend WithEvents playselec7 As System.Windows.Forms.PictureBox
    Friend WithEvents Selectlist7 As System.Windows.Forms.PictureBox
    Friend WithEvents RepeatCB6 As System.Windows.Forms.CheckBox
    Friend WithEvents RepeatCB5 As System.Windows.Forms.CheckBox
    Friend WithEvents stopselec6 As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec6 As System.Windows.Forms.PictureBox
    Friend WithEvents playselec6 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog5 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog6 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents DjPicbox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DjPicbox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DjPicbox5 As System.Windows.Forms.PictureBox
    Friend WithEvents DjPicbox6 As System.Windows.Forms.PictureBox
    Friend WithEvents DjPicbox7 As System.Windows.Forms.PictureBox
    Friend WithEvents DjPicbox4 As System.Windows.Forms.PictureBox
    Friend WithEvents DjPicbox8 As System.Windows.Forms.PictureBox
    Friend WithEvents viewlinecontrolA As System.Windows.Forms.Button
    Friend WithEvents webpage1Zoom1 As System.Windows.Forms.Button
    Friend WithEvents AccessLocationSrc As System.Windows.Forms.PictureBox
    Friend WithEvents RecordButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents MuteCB1 As System.Windows.Forms.CheckBox
    Friend WithEvents PlayerGroup1 As System.Windows.Forms.GroupBox
    Friend WithEvents MuteCB2 As System.Windows.Forms.CheckBox

End Class
