<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TranspOn = New System.Windows.Forms.Button()
        Me.TranspOff = New System.Windows.Forms.Button()
        Me.BorderOn = New System.Windows.Forms.Button()
        Me.BorderOff = New System.Windows.Forms.Button()
        Me.ControlsAccess = New System.Windows.Forms.Button()
        Me.ControlsAccessHide = New System.Windows.Forms.Button()
        Me.nowplayingmnu = New System.Windows.Forms.Button()
        Me.nowplayingmnuhider = New System.Windows.Forms.Button()
        Me.ScrnTrkVolOn = New System.Windows.Forms.Button()
        Me.ScrnTrkVolOff = New System.Windows.Forms.Button()
        Me.TurnRandomOn = New System.Windows.Forms.Button()
        Me.TurnRandomOff = New System.Windows.Forms.Button()
        Me.MenuShrink = New System.Windows.Forms.Button()
        Me.SetTextFrames = New System.Windows.Forms.Button()
        Me.SearchSfiles = New System.Windows.Forms.Button()
        Me.ClearSelecFiles = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CallCollageI = New System.Windows.Forms.PictureBox()
        Me.CallCollageText = New System.Windows.Forms.PictureBox()
        Me.ShortenOptions = New System.Windows.Forms.PictureBox()
        Me.SendZoom = New System.Windows.Forms.PictureBox()
        Me.RemoveAllSelecR = New System.Windows.Forms.PictureBox()
        Me.EraseAllSelections = New System.Windows.Forms.PictureBox()
        Me.poweroff = New System.Windows.Forms.PictureBox()
        Me.LoadPage = New System.Windows.Forms.TextBox()
        Me.addtoSenderList = New System.Windows.Forms.Button()
        Me.PageEditor = New System.Windows.Forms.Button()
        Me.GFDown = New System.Windows.Forms.PictureBox()
        Me.CompactSender = New System.Windows.Forms.PictureBox()
        Me.MinimizePC = New System.Windows.Forms.PictureBox()
        Me.CollageSenderClose = New System.Windows.Forms.PictureBox()
        Me.SenderGroupBox = New System.Windows.Forms.GroupBox()
        Me.SenderListBox = New System.Windows.Forms.ListBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty1 = New System.Windows.Forms.Label()
        Me.Label957 = New System.Windows.Forms.Label()
        Me.Label958 = New System.Windows.Forms.Label()
        Me.savePiclist1 = New System.Windows.Forms.Button()
        Me.Label959 = New System.Windows.Forms.Label()
        Me.Label960 = New System.Windows.Forms.Label()
        Me.Label963 = New System.Windows.Forms.Label()
        Me.PicSeladd1 = New System.Windows.Forms.Button()
        Me.PicSelSubtr1 = New System.Windows.Forms.Button()
        Me.SavedPicList1 = New System.Windows.Forms.Button()
        Me.MainPicTimmingTxt = New System.Windows.Forms.TextBox()
        Me.SenderListFont = New System.Windows.Forms.Button()
        Me.LoadSelecFiles = New System.Windows.Forms.Button()
        Me.saveTxtList = New System.Windows.Forms.Button()
        Me.Label1062 = New System.Windows.Forms.Label()
        Me.PlayerGroup1 = New System.Windows.Forms.GroupBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.openplaylist1 = New System.Windows.Forms.PictureBox()
        Me.saveplaylist1 = New System.Windows.Forms.PictureBox()
        Me.removeselec = New System.Windows.Forms.PictureBox()
        Me.GroupUp = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.mfLabel1 = New System.Windows.Forms.Label()
        Me.faLabel1 = New System.Windows.Forms.Label()
        Me.volumeminzer1 = New System.Windows.Forms.PictureBox()
        Me.volumeminzer1raiser = New System.Windows.Forms.PictureBox()
        Me.GotoWebPage1 = New System.Windows.Forms.Button()
        Me.HideWebPgBrw1 = New System.Windows.Forms.Button()
        Me.SearchPicfiles1 = New System.Windows.Forms.Button()
        Me.ViewWebBrw1 = New System.Windows.Forms.Button()
        Me.SearchFiles = New System.Windows.Forms.Button()
        Me.playerView1 = New System.Windows.Forms.Button()
        Me.playerhide1 = New System.Windows.Forms.Button()
        Me.webpage1Zoom1 = New System.Windows.Forms.Button()
        Me.songsearch = New System.Windows.Forms.PictureBox()
        Me.Groupdown = New System.Windows.Forms.PictureBox()
        Me.plyerPCbox = New System.Windows.Forms.PictureBox()
        Me.InfoBox1 = New System.Windows.Forms.Button()
        Me.PlayStime = New System.Windows.Forms.Label()
        Me.fintimetxt = New System.Windows.Forms.Label()
        Me.TCount = New System.Windows.Forms.Label()
        Me.songinMin1 = New System.Windows.Forms.Label()
        Me.songMinleft1 = New System.Windows.Forms.Label()
        Me.playergrpcontrls = New System.Windows.Forms.GroupBox()
        Me.RemoveAllSelec = New System.Windows.Forms.PictureBox()
        Me.fowardselec1 = New System.Windows.Forms.PictureBox()
        Me.backselec1 = New System.Windows.Forms.PictureBox()
        Me.stopselec = New System.Windows.Forms.PictureBox()
        Me.playselec = New System.Windows.Forms.PictureBox()
        Me.Unpause = New System.Windows.Forms.PictureBox()
        Me.Pause = New System.Windows.Forms.PictureBox()
        Me.Seleclist = New System.Windows.Forms.PictureBox()
        Me.srchnum = New System.Windows.Forms.TextBox()
        Me.search = New System.Windows.Forms.TextBox()
        Me.Go = New System.Windows.Forms.Button()
        Me.MuteCB1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPly1AutVol = New System.Windows.Forms.CheckBox()
        Me.songsearcherup = New System.Windows.Forms.PictureBox()
        Me.SrchAutoPlay = New System.Windows.Forms.CheckBox()
        Me.RepeatCB1 = New System.Windows.Forms.CheckBox()
        Me.PicQuick1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.StartSelectionsRoutine = New System.Windows.Forms.CheckBox()
        Me.ExtendToControllerTxts = New System.Windows.Forms.CheckBox()
        Me.ExtendToTPopOuts = New System.Windows.Forms.CheckBox()
        Me.ExtendToPicPopOuts = New System.Windows.Forms.CheckBox()
        Me.AddMovToTxtPopOuts = New System.Windows.Forms.CheckBox()
        Me.PlayRandomly = New System.Windows.Forms.CheckBox()
        Me.TimingLabel = New System.Windows.Forms.Label()
        Me.AutoAddSelec = New System.Windows.Forms.CheckBox()
        Me.MaxSelecs = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SelectMainPlayer = New System.Windows.Forms.CheckBox()
        Me.SelectCVideoPlayer = New System.Windows.Forms.CheckBox()
        Me.MonitorMainPlayer = New System.Windows.Forms.CheckBox()
        Me.theprocessor = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer1 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer2 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer3 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer4 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer5 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer6 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer7 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxA = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxA = New System.Windows.Forms.ListBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyA = New System.Windows.Forms.Label()
        Me.GroupBoxb = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxb = New System.Windows.Forms.ListBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyb = New System.Windows.Forms.Label()
        Me.GroupBoxc = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxc = New System.Windows.Forms.ListBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyc = New System.Windows.Forms.Label()
        Me.GroupBoxd = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxd = New System.Windows.Forms.ListBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyd = New System.Windows.Forms.Label()
        Me.GroupBoxe = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxE = New System.Windows.Forms.ListBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtye = New System.Windows.Forms.Label()
        Me.GroupBoxf = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxF = New System.Windows.Forms.ListBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyf = New System.Windows.Forms.Label()
        Me.GroupBoxg = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxG = New System.Windows.Forms.ListBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyg = New System.Windows.Forms.Label()
        Me.GroupBoxh = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxH = New System.Windows.Forms.ListBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyh = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxi = New System.Windows.Forms.ListBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyi = New System.Windows.Forms.Label()
        Me.SenderGroupBoxj = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyj = New System.Windows.Forms.Label()
        Me.SenderGroupBoxk = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyk = New System.Windows.Forms.Label()
        Me.SenderGroupBoxl = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyl = New System.Windows.Forms.Label()
        Me.SenderGroupBoxm = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtym = New System.Windows.Forms.Label()
        Me.SenderGroupBoxn = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyn = New System.Windows.Forms.Label()
        Me.SenderGroupBoxo = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyo = New System.Windows.Forms.Label()
        Me.SenderGroupBoxp = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyp = New System.Windows.Forms.Label()
        Me.SenderGroupBoxq = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyq = New System.Windows.Forms.Label()
        Me.SenderGroupBoxr = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtyr = New System.Windows.Forms.Label()
        Me.SenderGroupBoxs = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQtys = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBLabel2 = New System.Windows.Forms.Label()
        Me.ListBLabel3 = New System.Windows.Forms.Label()
        Me.ListBLabel4 = New System.Windows.Forms.Label()
        Me.ListBLabel5 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer365 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Timer367 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer368 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer33 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer50 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer81 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer51 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer89 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.CallCollageI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallCollageText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortenOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemoveAllSelecR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EraseAllSelections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poweroff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GFDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SenderGroupBox.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.PlayerGroup1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openplaylist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saveplaylist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer1raiser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Groupdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plyerPCbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.playergrpcontrls.SuspendLayout()
        CType(Me.RemoveAllSelec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seleclist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQuick1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxA.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBoxb.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBoxc.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBoxd.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBoxe.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBoxf.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBoxg.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBoxh.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        '
        'PlayerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(874, 657)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SenderGroupBox)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.PlayerGroup1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PlayerControl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlayerControl"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CallCollageI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CallCollageText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortenOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendZoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemoveAllSelecR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EraseAllSelections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poweroff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GFDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SenderGroupBox.ResumeLayout(False)
        Me.SenderGroupBox.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.PlayerGroup1.ResumeLayout(False)
        Me.PlayerGroup1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.openplaylist1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.saveplaylist1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.removeselec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.volumeminzer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.volumeminzer1raiser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.songsearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Groupdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.plyerPCbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.playergrpcontrls.ResumeLayout(False)
        Me.playergrpcontrls.PerformLayout()
        CType(Me.RemoveAllSelec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fowardselec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backselec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stopselec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playselec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unpause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seleclist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.songsearcherup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQuick1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxA.ResumeLayout(False)
        Me.GroupBoxA.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBoxb.ResumeLayout(False)
        Me.GroupBoxb.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBoxc.ResumeLayout(False)
        Me.GroupBoxc.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBoxd.ResumeLayout(False)
        Me.GroupBoxd.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBoxe.ResumeLayout(False)
        Me.GroupBoxe.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBoxf.ResumeLayout(False)
        Me.GroupBoxf.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBoxg.ResumeLayout(False)
        Me.GroupBoxg.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBoxh.ResumeLayout(False)
        Me.GroupBoxh.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PlayerGroup1 As System.Windows.Forms.GroupBox
    Friend WithEvents mfLabel1 As System.Windows.Forms.Label
    Friend WithEvents faLabel1 As System.Windows.Forms.Label
    Friend WithEvents playergrpcontrls As System.Windows.Forms.GroupBox
    Friend WithEvents srchnum As System.Windows.Forms.TextBox
    Friend WithEvents RemoveAllSelec As System.Windows.Forms.PictureBox
    Friend WithEvents search As System.Windows.Forms.TextBox
    Friend WithEvents playselec As System.Windows.Forms.PictureBox
    Friend WithEvents Go As System.Windows.Forms.Button
    Friend WithEvents saveplaylist1 As System.Windows.Forms.PictureBox
    Friend WithEvents openplaylist1 As System.Windows.Forms.PictureBox
    Friend WithEvents backselec1 As System.Windows.Forms.PictureBox
    Friend WithEvents stopselec As System.Windows.Forms.PictureBox
    Friend WithEvents RepeatCB1 As System.Windows.Forms.CheckBox
    Friend WithEvents MuteCB1 As System.Windows.Forms.CheckBox
    Friend WithEvents fowardselec1 As System.Windows.Forms.PictureBox
    Friend WithEvents Seleclist As System.Windows.Forms.PictureBox
    Friend WithEvents removeselec As System.Windows.Forms.PictureBox
    Friend WithEvents Unpause As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxPly1AutVol As System.Windows.Forms.CheckBox
    Friend WithEvents Pause As System.Windows.Forms.PictureBox
    Friend WithEvents songsearcherup As System.Windows.Forms.PictureBox
    Friend WithEvents SrchAutoPlay As System.Windows.Forms.CheckBox
    Friend WithEvents volumeminzer1 As System.Windows.Forms.PictureBox
    Friend WithEvents volumeminzer1raiser As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents GotoWebPage1 As System.Windows.Forms.Button
    Friend WithEvents HideWebPgBrw1 As System.Windows.Forms.Button
    Friend WithEvents SearchPicfiles1 As System.Windows.Forms.Button
    Friend WithEvents ViewWebBrw1 As System.Windows.Forms.Button
    Friend WithEvents SearchFiles As System.Windows.Forms.Button
    Friend WithEvents playerView1 As System.Windows.Forms.Button
    Friend WithEvents playerhide1 As System.Windows.Forms.Button
    Friend WithEvents webpage1Zoom1 As System.Windows.Forms.Button
    Friend WithEvents songsearch As System.Windows.Forms.PictureBox
    Friend WithEvents Groupdown As System.Windows.Forms.PictureBox
    Friend WithEvents plyerPCbox As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents InfoBox1 As System.Windows.Forms.Button
    Friend WithEvents PlayStime As System.Windows.Forms.Label
    Friend WithEvents fintimetxt As System.Windows.Forms.Label
    Friend WithEvents TCount As System.Windows.Forms.Label
    Friend WithEvents PicQuick1 As System.Windows.Forms.PictureBox
    Friend WithEvents songinMin1 As System.Windows.Forms.Label
    Friend WithEvents songMinleft1 As System.Windows.Forms.Label
    Friend WithEvents GroupUp As System.Windows.Forms.PictureBox
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer33 As System.Windows.Forms.Timer
    Friend WithEvents Timer25 As System.Windows.Forms.Timer
    Friend WithEvents ControlsAccessHide As System.Windows.Forms.Button
    Friend WithEvents nowplayingmnu As System.Windows.Forms.Button
    Friend WithEvents ScrnTrkVolOn As System.Windows.Forms.Button
    Friend WithEvents nowplayingmnuhider As System.Windows.Forms.Button
    Friend WithEvents ControlsAccess As System.Windows.Forms.Button
    Friend WithEvents ScrnTrkVolOff As System.Windows.Forms.Button
    Friend WithEvents Timer50 As System.Windows.Forms.Timer
    Friend WithEvents Timer81 As System.Windows.Forms.Timer
    Friend WithEvents Timer51 As System.Windows.Forms.Timer
    Friend WithEvents Timer89 As System.Windows.Forms.Timer
    Friend WithEvents TurnRandomOn As System.Windows.Forms.Button
    Friend WithEvents TurnRandomOff As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuShrink As System.Windows.Forms.Button
    Friend WithEvents RemoveAllSelecR As System.Windows.Forms.PictureBox
    Friend WithEvents EraseAllSelections As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
