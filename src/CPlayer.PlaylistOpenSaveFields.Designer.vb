Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class attach to these controls.
    ''' Assigning a new instance to a field detaches those handlers from the old control and
    ''' attaches them to the new one. Setting a field to Nothing leaves them attached to nothing.
    ''' </summary>
    Friend WithEvents cmplayer5 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents playergrpcontrls As System.Windows.Forms.GroupBox
    Friend WithEvents playergrpcontrls2 As System.Windows.Forms.GroupBox
    Friend WithEvents saveplaylist2 As System.Windows.Forms.PictureBox
    Friend WithEvents openplaylist2 As System.Windows.Forms.PictureBox
    Friend WithEvents playergrpcontrls3 As System.Windows.Forms.GroupBox
    Friend WithEvents saveplaylist3 As System.Windows.Forms.PictureBox
    Friend WithEvents openplaylist3 As System.Windows.Forms.PictureBox
    Friend WithEvents playergrpcontrls4 As System.Windows.Forms.GroupBox
    Friend WithEvents saveplaylist4 As System.Windows.Forms.PictureBox
    Friend WithEvents openplaylist4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each dialog is its own instance and keeps its own file name and settings between uses.
    ''' Sharing one dialog across these fields would carry a previous choice into the next caller.
    ''' </summary>
    Friend WithEvents OpenFileDialog10 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog11 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog12 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog13 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog14 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog15 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog16 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog4 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog5 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog6 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog7 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog8 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents playergrpcontrls5 As System.Windows.Forms.GroupBox
    Friend WithEvents saveplaylist5 As System.Windows.Forms.PictureBox
    Friend WithEvents playselec5 As System.Windows.Forms.PictureBox
    Friend WithEvents openplaylist5 As System.Windows.Forms.PictureBox
    Friend WithEvents selectlist5 As System.Windows.Forms.PictureBox
    Friend WithEvents fowardselec5 As System.Windows.Forms.PictureBox
    Friend WithEvents stopselec5 As System.Windows.Forms.PictureBox
    Friend WithEvents backselec5 As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec5 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly, not only this form.
    ''' Renaming or removing one can break callers outside this class as well as its Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents GotoWebPage5 As System.Windows.Forms.Button
    Friend WithEvents HideWebPgBrw5 As System.Windows.Forms.Button
    Friend WithEvents playerView5 As System.Windows.Forms.Button
    Friend WithEvents ViewWebBrw5 As System.Windows.Forms.Button
    Friend WithEvents playerhide5 As System.Windows.Forms.Button
    Friend WithEvents SearchFiles5 As System.Windows.Forms.Button
    Friend WithEvents webpage5zoom5 As System.Windows.Forms.Button
    Friend WithEvents SearchPicfiles5 As System.Windows.Forms.Button
    Friend WithEvents volumeminzer5 As System.Windows.Forms.PictureBox
    Friend WithEvents volumeminzer5raiser As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents playergrpcontrls6 As System.Windows.Forms.GroupBox
    Friend WithEvents openplaylist6 As System.Windows.Forms.PictureBox
    Friend WithEvents playergrpcontrls7 As System.Windows.Forms.GroupBox
    Friend WithEvents saveplaylist7 As System.Windows.Forms.PictureBox
    Friend WithEvents openplaylist7 As System.Windows.Forms.PictureBox
    Friend WithEvents playergrpcontrls8 As System.Windows.Forms.GroupBox
    Friend WithEvents saveplaylist8 As System.Windows.Forms.PictureBox


End Class
