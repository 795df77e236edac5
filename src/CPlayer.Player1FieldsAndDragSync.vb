' Holds the player form's designer controls plus two pairs of fields that snapshot the form's
' screen position alongside the cursor's, one pair per axis. It also writes a byte payload to
' disk, silently discarding any failure.
Imports System.IO

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureFound As System.Windows.Forms.TextBox
    Friend WithEvents Label1284 As System.Windows.Forms.Label
    Friend WithEvents CurrentFotoDisplaying2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1285 As System.Windows.Forms.Label
    Friend WithEvents ResetSelLink As System.Windows.Forms.PictureBox
    Friend WithEvents SaveSelLink As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents cmplayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents RepeatCB1 As System.Windows.Forms.RadioButton
    Friend WithEvents BackgArt As System.Windows.Forms.Button
    Friend WithEvents backselec1 As System.Windows.Forms.PictureBox
    Friend WithEvents fowardselec1 As System.Windows.Forms.PictureBox
    Friend WithEvents ModeBtn As System.Windows.Forms.RadioButton
    Friend WithEvents RemoveAllSelec As System.Windows.Forms.PictureBox
    Friend WithEvents GroupUp As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents StopGallery As System.Windows.Forms.PictureBox
    Friend WithEvents StartGallery As System.Windows.Forms.PictureBox
    Friend WithEvents CueSong As System.Windows.Forms.PictureBox
    Friend WithEvents ClearPlaylist As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' sync fills the X pair (alx, clx) and sync2 fills the Y pair (alxH, clxh), so a form at X 100
    ''' with the cursor at X 130 leaves a 30 pixel offset.
    ''' </summary>
    Private alx As Integer
    Private clx As Integer
    Private alxH As Integer
    Private clxh As Integer

    Public Sub SaveResources2(ByVal filepath As String, ByVal [file] As Object)
        Try
            ' CType throws unless the object is a byte array, and that error is swallowed like any
            ' write failure; False overwrites an existing file.
            Dim Filebuffer As Byte() = CType([file], Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, Filebuffer, False)
        Catch
        End Try
    End Sub

    Private Sub sync()

        'sync

        Try
            ' Both values are screen coordinates, so their difference is the cursor's position
            ' inside the form.
            alx = Me.Location.X
            clx = Cursor.Position.X


        Catch

        End Try


    End Sub

    Private Sub sync2()

        'sync
        Try
            ' Mirrors sync for the vertical axis and can be called on its own.
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y

        Catch

        End Try


    End Sub

End Class
