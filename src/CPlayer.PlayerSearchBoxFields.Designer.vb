Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers written with a Handles clause attach through the field.
    ''' Assigning a different control to the field moves those handlers to the new control. Friend
    ''' lets any code in this assembly reach the control.
    ''' </summary>
    Friend WithEvents songsearcherup8 As System.Windows.Forms.PictureBox
    Friend WithEvents srchautoplay4 As System.Windows.Forms.CheckBox
    Friend WithEvents srchnum4 As System.Windows.Forms.TextBox
    Friend WithEvents search4 As System.Windows.Forms.TextBox
    Friend WithEvents Go4 As System.Windows.Forms.Button
    Friend WithEvents songsearcherup4 As System.Windows.Forms.PictureBox
    Friend WithEvents srchautoplay7 As System.Windows.Forms.CheckBox
    Friend WithEvents srchnum7 As System.Windows.Forms.TextBox
    Friend WithEvents search7 As System.Windows.Forms.TextBox
    Friend WithEvents Go7 As System.Windows.Forms.Button
    Friend WithEvents songsearcherup7 As System.Windows.Forms.PictureBox
    Friend WithEvents srchautoplay6 As System.Windows.Forms.CheckBox
    Friend WithEvents srchnum6 As System.Windows.Forms.TextBox
    Friend WithEvents search6 As System.Windows.Forms.TextBox
    Friend WithEvents Go6 As System.Windows.Forms.Button
    Friend WithEvents songsearcherup6 As System.Windows.Forms.PictureBox
    Friend WithEvents srchautoplay5 As System.Windows.Forms.CheckBox
    Friend WithEvents srchnum5 As System.Windows.Forms.TextBox
    Friend WithEvents search5 As System.Windows.Forms.TextBox
    Friend WithEvents Go5 As System.Windows.Forms.Button
    Friend WithEvents songsearcherup5 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so SrchAutoPlay3 and srchautoplay3 are one
    ''' identifier. A second field differing only in case will not compile.
    ''' </summary>
    Friend WithEvents SrchAutoPlay3 As System.Windows.Forms.CheckBox
    Friend WithEvents srchnum3 As System.Windows.Forms.TextBox
    Friend WithEvents search3 As System.Windows.Forms.TextBox
    Friend WithEvents Go3 As System.Windows.Forms.Button
    Friend WithEvents songsearcherup3 As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox2 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch2 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch4 As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox4 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The capitalization differs from the other picture boxes, but callers may write plyerPCbox3
    ''' and still reach this member.
    ''' </summary>
    Friend WithEvents plyerPcbox3 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch5 As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox5 As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox6 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch6 As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox7 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch7 As System.Windows.Forms.PictureBox
    Friend WithEvents songsearch8 As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This label has no number. With fintimetxt2 to fintimetxt8 it makes eight finish-time labels.
    ''' </summary>
    Friend WithEvents fintimetxt As System.Windows.Forms.Label
    Friend WithEvents fintimetxt8 As System.Windows.Forms.Label
    Friend WithEvents fintimetxt4 As System.Windows.Forms.Label
    Friend WithEvents fintimetxt7 As System.Windows.Forms.Label
    Friend WithEvents fintimetxt6 As System.Windows.Forms.Label
    Friend WithEvents fintimetxt5 As System.Windows.Forms.Label
    Friend WithEvents fintimetxt3 As System.Windows.Forms.Label
    Friend WithEvents fintimetxt2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers may touch these controls
    ''' directly. A slow handler stalls the whole window.
    ''' </summary>
    Friend WithEvents Timer97 As System.Windows.Forms.Timer
    Friend WithEvents Timer98 As System.Windows.Forms.Timer
    Friend WithEvents Timer99 As System.Windows.Forms.Timer
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer101 As System.Windows.Forms.Timer
    Friend WithEvents Timer102 As System.Windows.Forms.Timer
    Friend WithEvents Timer103 As System.Windows.Forms.Timer
    Friend WithEvents Timer104 As System.Windows.Forms.Timer
    Friend WithEvents Timer105 As System.Windows.Forms.Timer
    Friend WithEvents Timer106 As System.Windows.Forms.Timer
    Friend WithEvents Timer107 As System.Windows.Forms.Timer
    Friend WithEvents SongFunctionAccessMnu As System.Windows.Forms.PictureBox
    Friend WithEvents SongFunctionPanel As System.Windows.Forms.Panel
    Friend WithEvents OPTSearchBox1 As System.Windows.Forms.TextBox
    Friend WithEvents schkActivatebox1 As System.Windows.Forms.CheckBox

End Class
