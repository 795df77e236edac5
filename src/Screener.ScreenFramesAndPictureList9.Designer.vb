Partial Class Screener
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Screener))
        Me.ScreenPic = New System.Windows.Forms.PictureBox()
        Me.ScrnMovPicGadget = New System.Windows.Forms.PictureBox()
        Me.scrnMovText = New System.Windows.Forms.Label()
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MainCmMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.helpText1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ConfigPanel = New System.Windows.Forms.Panel()
        Me.TabControl8b = New System.Windows.Forms.TabControl()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PicturePreview9 = New System.Windows.Forms.PictureBox()
        Me.SavedPicList9 = New System.Windows.Forms.Button()
        Me.PicChngeSel9 = New System.Windows.Forms.CheckBox()
        Me.PicSelSubtr9 = New System.Windows.Forms.Button()
        Me.PicListTime9 = New System.Windows.Forms.TextBox()
        Me.PicListFont9 = New System.Windows.Forms.Button()
        Me.PictureListBox9 = New System.Windows.Forms.ListBox()
        Me.savePiclist9 = New System.Windows.Forms.Button()
        Me.PicSeladd9 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty9 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList10 = New System.Windows.Forms.Button()
        Me.PicSelSubtr10 = New System.Windows.Forms.Button()
        Me.PicturePreview10 = New System.Windows.Forms.PictureBox()
        Me.PictureListBox10 = New System.Windows.Forms.ListBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PicChngeSel10 = New System.Windows.Forms.CheckBox()
        Me.PicSeladd10 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PicListFont10 = New System.Windows.Forms.Button()
        Me.savePiclist10 = New System.Windows.Forms.Button()
        Me.PicListTime10 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty10 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList11 = New System.Windows.Forms.Button()
        Me.PicSelSubtr11 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PicturePreview11 = New System.Windows.Forms.PictureBox()
        Me.PictureListBox11 = New System.Windows.Forms.ListBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PicChngeSel11 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PicSeladd11 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty11 = New System.Windows.Forms.Label()
        Me.savePiclist11 = New System.Windows.Forms.Button()
        Me.PicListFont11 = New System.Windows.Forms.Button()
        Me.PicListTime11 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList12 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PicSelSubtr12 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PicturePreview12 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureListBox12 = New System.Windows.Forms.ListBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PicChngeSel12 = New System.Windows.Forms.CheckBox()
        Me.PicListTime12 = New System.Windows.Forms.TextBox()
        Me.PicListFont12 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty12 = New System.Windows.Forms.Label()
        Me.PicSeladd12 = New System.Windows.Forms.Button()
        Me.savePiclist12 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PicSelSubtr13 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureListBox13 = New System.Windows.Forms.ListBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PicturePreview13 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty13 = New System.Windows.Forms.Label()
        Me.PicListFont13 = New System.Windows.Forms.Button()
        Me.PicChngeSel13 = New System.Windows.Forms.CheckBox()
        Me.PicListTime13 = New System.Windows.Forms.TextBox()
        Me.PicSeladd13 = New System.Windows.Forms.Button()
        Me.savePiclist13 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList14 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PicSelSubtr14 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PicturePreview14 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureListBox14 = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQty14 = New System.Windows.Forms.Label()
        Me.PicSeladd14 = New System.Windows.Forms.Button()
        Me.savePiclist14 = New System.Windows.Forms.Button()
        Me.PicListFont14 = New System.Windows.Forms.Button()
        Me.PicChngeSel14 = New System.Windows.Forms.CheckBox()
        Me.PicListTime14 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList15 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PicSelSubtr15 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PicturePreview15 = New System.Windows.Forms.PictureBox()
        Me.PictureListBox15 = New System.Windows.Forms.ListBox()
        Me.PicListFont15 = New System.Windows.Forms.Button()
        Me.PicChngeSel15 = New System.Windows.Forms.CheckBox()
        Me.PicListTime15 = New System.Windows.Forms.TextBox()
        Me.PicSeladd15 = New System.Windows.Forms.Button()
        Me.savePiclist15 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty15 = New System.Windows.Forms.Label()
        Me.playergrpcontrls = New System.Windows.Forms.GroupBox()
        Me.SavedPicList16 = New System.Windows.Forms.Button()
        Me.PictureListBox16 = New System.Windows.Forms.ListBox()
        Me.PicturePreview16 = New System.Windows.Forms.PictureBox()
        Me.PicChngeSel16 = New System.Windows.Forms.CheckBox()
        Me.PicListTime16 = New System.Windows.Forms.TextBox()
        Me.PicSeladd16 = New System.Windows.Forms.Button()
        Me.PicSelSubtr16 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PicListFont16 = New System.Windows.Forms.Button()
        Me.savePiclist16 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label767 = New System.Windows.Forms.Label()
        Me.TabControl11 = New System.Windows.Forms.TabControl()
        Me.TabPage43 = New System.Windows.Forms.TabPage()
        Me.CollagWithTimChk = New System.Windows.Forms.CheckBox()
        Me.ActvCollageChk = New System.Windows.Forms.CheckBox()
        Me.ExtpClose = New System.Windows.Forms.PictureBox()
        Me.RandomPicMvmnts2 = New System.Windows.Forms.CheckBox()
        Me.Label891 = New System.Windows.Forms.Label()
        Me.EraseAllPicBxs2 = New System.Windows.Forms.Button()
        Me.PicListRepeat2 = New System.Windows.Forms.CheckBox()
        Me.ActivarSelectores = New System.Windows.Forms.CheckBox()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PicListFont1 = New System.Windows.Forms.Button()
        Me.PicturePreview1 = New System.Windows.Forms.PictureBox()
        Me.SavedPicList1 = New System.Windows.Forms.Button()
        Me.PicSelSubtr1 = New System.Windows.Forms.Button()
        Me.PicChngeSel1 = New System.Windows.Forms.CheckBox()
        Me.PicListTime1 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.savePiclist1 = New System.Windows.Forms.Button()
        Me.PicSeladd1 = New System.Windows.Forms.Button()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty1 = New System.Windows.Forms.Label()
        Me.PictureListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PicturePreview2 = New System.Windows.Forms.PictureBox()
        Me.SavedPicList2 = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PicSelSubtr2 = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.PicChngeSel2 = New System.Windows.Forms.CheckBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PictureListBox2 = New System.Windows.Forms.ListBox()
        Me.PicListTime2 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.PicListFont2 = New System.Windows.Forms.Button()
        Me.PicSeladd2 = New System.Windows.Forms.Button()
        Me.savePiclist2 = New System.Windows.Forms.Button()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty2 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList3 = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.PicSelSubtr3 = New System.Windows.Forms.Button()
        Me.PicturePreview3 = New System.Windows.Forms.PictureBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.PicChngeSel3 = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.PictureListBox3 = New System.Windows.Forms.ListBox()
        Me.PicSeladd3 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty3 = New System.Windows.Forms.Label()
        Me.savePiclist3 = New System.Windows.Forms.Button()
        Me.PicListFont3 = New System.Windows.Forms.Button()
        Me.PicListTime3 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList4 = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PicSelSubtr4 = New System.Windows.Forms.Button()
        Me.PicturePreview4 = New System.Windows.Forms.PictureBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.PictureListBox4 = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQty4 = New System.Windows.Forms.Label()
        Me.PicSeladd4 = New System.Windows.Forms.Button()
        Me.PicChngeSel4 = New System.Windows.Forms.CheckBox()
        Me.savePiclist4 = New System.Windows.Forms.Button()
        Me.PicListFont4 = New System.Windows.Forms.Button()
        Me.PicListTime4 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList5 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PicSelSubtr5 = New System.Windows.Forms.Button()
        Me.PicturePreview5 = New System.Windows.Forms.PictureBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.PictureListBox5 = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQty5 = New System.Windows.Forms.Label()
        Me.PicSeladd5 = New System.Windows.Forms.Button()
        Me.savePiclist5 = New System.Windows.Forms.Button()
        Me.PicListFont5 = New System.Windows.Forms.Button()
        Me.PicChngeSel5 = New System.Windows.Forms.CheckBox()
        Me.PicListTime5 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList6 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PicSelSubtr6 = New System.Windows.Forms.Button()
        Me.PicturePreview6 = New System.Windows.Forms.PictureBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.PictureListBox6 = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQty6 = New System.Windows.Forms.Label()
        Me.PicSeladd6 = New System.Windows.Forms.Button()
        Me.savePiclist6 = New System.Windows.Forms.Button()
        Me.PicListFont6 = New System.Windows.Forms.Button()
        Me.PicListTime6 = New System.Windows.Forms.TextBox()
        Me.PicChngeSel6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PicSelSubtr7 = New System.Windows.Forms.Button()
        Me.PicturePreview7 = New System.Windows.Forms.PictureBox()
        Me.PictureListBox7 = New System.Windows.Forms.ListBox()
        Me.PiclistboxLbQty7 = New System.Windows.Forms.Label()
        Me.PicSeladd7 = New System.Windows.Forms.Button()
        Me.savePiclist7 = New System.Windows.Forms.Button()
        Me.PicListFont7 = New System.Windows.Forms.Button()
        Me.PicChngeSel7 = New System.Windows.Forms.CheckBox()
        Me.PicListTime7 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.SavedPicList8 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PicSelSubtr8 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PicturePreview8 = New System.Windows.Forms.PictureBox()
        Me.PictureListBox8 = New System.Windows.Forms.ListBox()
        Me.PicChngeSel8 = New System.Windows.Forms.CheckBox()
        Me.PicListTime8 = New System.Windows.Forms.TextBox()
        Me.PicListFont8 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty8 = New System.Windows.Forms.Label()
        Me.savePiclist8 = New System.Windows.Forms.Button()
        Me.PicSeladd8 = New System.Windows.Forms.Button()
        Me.TabControl10 = New System.Windows.Forms.TabControl()
        Me.TabPage41 = New System.Windows.Forms.TabPage()
        Me.CollagWithTimChk1 = New System.Windows.Forms.CheckBox()
        Me.ActvCollageChk1 = New System.Windows.Forms.CheckBox()
        Me.WebPiclose = New System.Windows.Forms.PictureBox()
        Me.Label890 = New System.Windows.Forms.Label()
        Me.RandomPicMvmnts1 = New System.Windows.Forms.CheckBox()
        Me.EraseAllPicBxs = New System.Windows.Forms.Button()
        Me.PicListRepeat1 = New System.Windows.Forms.CheckBox()
        Me.ActivarSelectores1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.MainFoward = New System.Windows.Forms.PictureBox()
        Me.MainBackward = New System.Windows.Forms.PictureBox()
        Me.MainTrackBar = New System.Windows.Forms.TrackBar()
        Me.MainAddSelect = New System.Windows.Forms.PictureBox()
        Me.MainRemoveSelect = New System.Windows.Forms.PictureBox()
        Me.MainStop = New System.Windows.Forms.PictureBox()
        Me.MainPlay = New System.Windows.Forms.PictureBox()
        Me.MainListRepeat = New System.Windows.Forms.CheckBox()
        Me.MainListPause = New System.Windows.Forms.CheckBox()
        Me.MainListBox1 = New System.Windows.Forms.ListBox()
        Me.MainListBoxQty = New System.Windows.Forms.Label()
        Me.ProgressBar15 = New System.Windows.Forms.ProgressBar()
        Me.RmveAllSelGroupBx = New System.Windows.Forms.GroupBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.MainListFontSize = New System.Windows.Forms.PictureBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.PlayerExit = New System.Windows.Forms.PictureBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.EliminatePlayAll = New System.Windows.Forms.Button()
        Me.RandmMPSelChk = New System.Windows.Forms.CheckBox()
        Me.Timer154 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer368 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer155 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Widget1 = New System.Windows.Forms.PictureBox()
        Me.Widget8 = New System.Windows.Forms.PictureBox()
        Me.Widget7 = New System.Windows.Forms.PictureBox()
        Me.Widget6 = New System.Windows.Forms.PictureBox()
        Me.Widget5 = New System.Windows.Forms.PictureBox()
        Me.Widget4 = New System.Windows.Forms.PictureBox()
        Me.Widget3 = New System.Windows.Forms.PictureBox()
        Me.Widget2 = New System.Windows.Forms.PictureBox()
        Me.PlayerPanel = New System.Windows.Forms.Panel()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        CType(Me.ScreenPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScrnMovPicGadget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCmMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigPanel.SuspendLayout()
        Me.TabControl8b.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PicturePreview9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PicturePreview10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PicturePreview11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PicturePreview12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PicturePreview13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicturePreview14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicturePreview15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.playergrpcontrls.SuspendLayout()
        CType(Me.PicturePreview16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl11.SuspendLayout()
        Me.TabPage43.SuspendLayout()
        CType(Me.ExtpClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PicturePreview1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PicturePreview2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PicturePreview3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PicturePreview4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PicturePreview5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PicturePreview6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PicturePreview7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PicturePreview8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl10.SuspendLayout()
        Me.TabPage41.SuspendLayout()
        CType(Me.WebPiclose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.MainFoward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBackward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainAddSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainRemoveSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RmveAllSelGroupBx.SuspendLayout()
        CType(Me.MainListFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Widget2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayerPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenPic
        '
        Me.ScreenPic.BackColor = System.Drawing.Color.Black
        Me.ScreenPic.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ScreenPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScreenPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ScreenPic.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ScreenPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScreenPic.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ScreenPic.Location = New System.Drawing.Point(0, 0)
        Me.ScreenPic.Name = "ScreenPic"
        Me.ScreenPic.Size = New System.Drawing.Size(260, 0)
        Me.ScreenPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScreenPic.TabIndex = 1669
        Me.ScreenPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ScreenPic, "Main External  Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla Externa Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ScreenPic.Visible = False
        '
        'ScrnMovPicGadget
        '
        Me.ScrnMovPicGadget.BackColor = System.Drawing.Color.Black
        Me.ScrnMovPicGadget.BackgroundImage = My.Resources.Resources.Ph7
        Me.ScrnMovPicGadget.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScrnMovPicGadget.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ScrnMovPicGadget.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScrnMovPicGadget.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ScrnMovPicGadget.Location = New System.Drawing.Point(2, 0)
        Me.ScrnMovPicGadget.Name = "ScrnMovPicGadget"
        Me.ScrnMovPicGadget.Size = New System.Drawing.Size(22, 22)
        Me.ScrnMovPicGadget.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScrnMovPicGadget.TabIndex = 1671
        Me.ScrnMovPicGadget.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ScrnMovPicGadget, "Double Click to toggle between Pictures and Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia" & _
                " 2 veces para intercambiar Panoramas entre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografías y Video.")
        Me.ScrnMovPicGadget.Visible = False
        '
        'scrnMovText
        '
        Me.scrnMovText.AutoSize = True
        Me.scrnMovText.BackColor = System.Drawing.Color.Transparent
        Me.scrnMovText.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scrnMovText.ForeColor = System.Drawing.Color.White
        Me.scrnMovText.Location = New System.Drawing.Point(48, -3)
        Me.scrnMovText.Name = "scrnMovText"
        Me.scrnMovText.Size = New System.Drawing.Size(0, 39)
        Me.scrnMovText.TabIndex = 1672
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.AllowDrop = True
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(2, 24)
        Me.AxShockwaveFlash1.MaximumSize = New System.Drawing.Size(205, 100)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(205, 100)
        Me.AxShockwaveFlash1.TabIndex = 1673
        Me.AxShockwaveFlash1.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(2, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.TabIndex = 1670
        Me.WebBrowser1.Visible = False
        '
        'MainCmMediaPlayer
        '
        Me.MainCmMediaPlayer.AccessibleDescription = ""
        Me.MainCmMediaPlayer.AllowDrop = True
        Me.MainCmMediaPlayer.Enabled = True
        Me.MainCmMediaPlayer.Location = New System.Drawing.Point(-1, 1)
        Me.MainCmMediaPlayer.Name = "MainCmMediaPlayer"
        Me.MainCmMediaPlayer.OcxState = CType(resources.GetObject("MainCmMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MainCmMediaPlayer.Size = New System.Drawing.Size(0, 0)
        Me.MainCmMediaPlayer.TabIndex = 1668
        Me.ToolTip1.SetToolTip(Me.MainCmMediaPlayer, "The External Screen Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "El Reproductor de la Pantalla Externa.")
        Me.MainCmMediaPlayer.Visible = False
        '
        'Pic1
        '
        Me.Pic1.BackColor = System.Drawing.Color.Black
        Me.Pic1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic1.Location = New System.Drawing.Point(0, 0)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(0, 0)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 1675
        Me.Pic1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic1, "Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Pic1.Visible = False
        '
        'Pic2
        '
        Me.Pic2.BackColor = System.Drawing.Color.Black
        Me.Pic2.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic2.Location = New System.Drawing.Point(0, 0)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(0, 0)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 1676
        Me.Pic2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic2, "Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 2.")
        Me.Pic2.Visible = False
        '
        'Pic3
        '
        Me.Pic3.BackColor = System.Drawing.Color.Black
        Me.Pic3.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic3.Location = New System.Drawing.Point(0, 0)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(0, 0)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 1677
        Me.Pic3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic3, "Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 3.")
        Me.Pic3.Visible = False
        '
        'Pic4
        '
        Me.Pic4.BackColor = System.Drawing.Color.Black
        Me.Pic4.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic4.Location = New System.Drawing.Point(0, 0)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(0, 0)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 1678
        Me.Pic4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic4, "Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 4.")
        Me.Pic4.Visible = False
        '
        'Pic5
        '
        Me.Pic5.BackColor = System.Drawing.Color.Black
        Me.Pic5.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic5.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic5.Location = New System.Drawing.Point(0, 0)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(0, 0)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 1679
        Me.Pic5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic5, "Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 5.")
        Me.Pic5.Visible = False
        '
        'Pic6
        '
        Me.Pic6.BackColor = System.Drawing.Color.Black
        Me.Pic6.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic6.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic6.Location = New System.Drawing.Point(0, 0)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(0, 0)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 1680
        Me.Pic6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic6, "Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 6.")
        Me.Pic6.Visible = False
        '
        'Pic7
        '
        Me.Pic7.BackColor = System.Drawing.Color.Black
        Me.Pic7.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic7.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic7.Location = New System.Drawing.Point(0, 0)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(0, 0)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic7.TabIndex = 1681
        Me.Pic7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic7, "Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 7.")
        Me.Pic7.Visible = False
        '
        'Pic8
        '
        Me.Pic8.BackColor = System.Drawing.Color.Black
        Me.Pic8.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.Pic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pic8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic8.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.Pic8.Location = New System.Drawing.Point(0, 0)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(0, 0)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic8.TabIndex = 1682
        Me.Pic8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic8, "Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro de fotografía 8.")
        Me.Pic8.Visible = False
        '
        'helpText1
        '
        Me.helpText1.AutoSize = True
        Me.helpText1.BackColor = System.Drawing.Color.Black
        Me.helpText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpText1.ForeColor = System.Drawing.Color.White
        Me.helpText1.Location = New System.Drawing.Point(3, 234)
        Me.helpText1.Name = "helpText1"
        Me.helpText1.Size = New System.Drawing.Size(0, 16)
        Me.helpText1.TabIndex = 1683
        Me.helpText1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'ConfigPanel
        '
        Me.ConfigPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfigPanel.Controls.Add(Me.TabControl8b)
        Me.ConfigPanel.Location = New System.Drawing.Point(3, 3)
        Me.ConfigPanel.Name = "ConfigPanel"
        Me.ConfigPanel.Size = New System.Drawing.Size(0, 0)
        Me.ConfigPanel.TabIndex = 1696
        Me.ConfigPanel.Visible = False
        '
        'TabControl8b
        '
        Me.TabControl8b.Controls.Add(Me.TabPage27)
        Me.TabControl8b.Controls.Add(Me.TabPage26)
        Me.TabControl8b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl8b.Location = New System.Drawing.Point(0, 0)
        Me.TabControl8b.Name = "TabControl8b"
        Me.TabControl8b.SelectedIndex = 0
        Me.TabControl8b.Size = New System.Drawing.Size(0, 0)
        Me.TabControl8b.TabIndex = 1492
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.Black
        Me.TabPage27.Controls.Add(Me.GroupBox7)
        Me.TabPage27.Controls.Add(Me.GroupBox6)
        Me.TabPage27.Controls.Add(Me.GroupBox5)
        Me.TabPage27.Controls.Add(Me.GroupBox4)
        Me.TabPage27.Controls.Add(Me.GroupBox3)
        Me.TabPage27.Controls.Add(Me.GroupBox2)
        Me.TabPage27.Controls.Add(Me.GroupBox1)
        Me.TabPage27.Controls.Add(Me.playergrpcontrls)
        Me.TabPage27.Controls.Add(Me.TabControl11)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(0, 0)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "Main Screen Picture List I - Listado de Fotos de la Pantalla Principal I"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PicturePreview9)
        Me.GroupBox7.Controls.Add(Me.SavedPicList9)
        Me.GroupBox7.Controls.Add(Me.PicChngeSel9)
        Me.GroupBox7.Controls.Add(Me.PicSelSubtr9)
        Me.GroupBox7.Controls.Add(Me.PicListTime9)
        Me.GroupBox7.Controls.Add(Me.PicListFont9)
        Me.GroupBox7.Controls.Add(Me.PictureListBox9)
        Me.GroupBox7.Controls.Add(Me.savePiclist9)
        Me.GroupBox7.Controls.Add(Me.PicSeladd9)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.PiclistboxLbQty9)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(3, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox7.TabIndex = 1657
        Me.GroupBox7.TabStop = False
        '
        'PicturePreview9
        '
        Me.PicturePreview9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview9.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview9.Name = "PicturePreview9"
        Me.PicturePreview9.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview9.TabIndex = 1596
        Me.PicturePreview9.TabStop = False
        '
        'SavedPicList9
        '
        Me.SavedPicList9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList9.FlatAppearance.BorderSize = 0
        Me.SavedPicList9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedPicList9.Image = My.Resources.Resources.add
        Me.SavedPicList9.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList9.Name = "SavedPicList9"
        Me.SavedPicList9.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList9.TabIndex = 1649
        Me.SavedPicList9.UseVisualStyleBackColor = True
        '
        'PicChngeSel9
        '
        Me.PicChngeSel9.AutoSize = True
        Me.PicChngeSel9.Enabled = False
        Me.PicChngeSel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel9.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel9.Name = "PicChngeSel9"
        Me.PicChngeSel9.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel9.TabIndex = 23
        Me.PicChngeSel9.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.PicChngeSel9.UseVisualStyleBackColor = True
        '
        'PicSelSubtr9
        '
        Me.PicSelSubtr9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr9.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr9.Image = My.Resources.Resources.minus
        Me.PicSelSubtr9.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr9.Name = "PicSelSubtr9"
        Me.PicSelSubtr9.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr9.TabIndex = 1596
        Me.PicSelSubtr9.UseVisualStyleBackColor = True
        '
        'PicListTime9
        '
        Me.PicListTime9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime9.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime9.MaxLength = 4
        Me.PicListTime9.Name = "PicListTime9"
        Me.PicListTime9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicListTime9.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime9.TabIndex = 89
        Me.PicListTime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PicListFont9
        '
        Me.PicListFont9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont9.FlatAppearance.BorderSize = 0
        Me.PicListFont9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListFont9.Image = My.Resources.Resources.font
        Me.PicListFont9.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont9.Name = "PicListFont9"
        Me.PicListFont9.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont9.TabIndex = 77
        Me.PicListFont9.UseVisualStyleBackColor = True
        '
        'PictureListBox9
        '
        Me.PictureListBox9.AllowDrop = True
        Me.PictureListBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureListBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox9.FormattingEnabled = True
        Me.PictureListBox9.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox9.Name = "PictureListBox9"
        Me.PictureListBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox9.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox9.TabIndex = 2
        '
        'savePiclist9
        '
        Me.savePiclist9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist9.FlatAppearance.BorderSize = 0
        Me.savePiclist9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist9.Image = My.Resources.Resources.page_save
        Me.savePiclist9.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist9.Name = "savePiclist9"
        Me.savePiclist9.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist9.TabIndex = 58
        Me.savePiclist9.UseVisualStyleBackColor = True
        '
        'PicSeladd9
        '
        Me.PicSeladd9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd9.FlatAppearance.BorderSize = 0
        Me.PicSeladd9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSeladd9.Image = My.Resources.Resources.add
        Me.PicSeladd9.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd9.Name = "PicSeladd9"
        Me.PicSeladd9.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd9.TabIndex = 47
        Me.PicSeladd9.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(43, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 13)
        Me.Label53.TabIndex = 1610
        Me.Label53.Text = "Timing"
        '
        'PiclistboxLbQty9
        '
        Me.PiclistboxLbQty9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty9.AutoSize = True
        Me.PiclistboxLbQty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty9.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty9.Name = "PiclistboxLbQty9"
        Me.PiclistboxLbQty9.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty9.TabIndex = 102
        Me.PiclistboxLbQty9.Text = "0"
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(633, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 13)
        Me.Label54.TabIndex = 97
        Me.Label54.Text = "Add"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(713, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 1596
        Me.Label55.Text = "Remove"
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(556, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(0, 13)
        Me.Label56.TabIndex = 98
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(121, 28)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 13)
        Me.Label57.TabIndex = 86
        Me.Label57.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(633, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 13)
        Me.Label58.TabIndex = 67
        Me.Label58.Text = "Save List"
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(713, 42)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 13)
        Me.Label59.TabIndex = 1628
        Me.Label59.Text = "Load List"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SavedPicList10)
        Me.GroupBox6.Controls.Add(Me.PicSelSubtr10)
        Me.GroupBox6.Controls.Add(Me.PicturePreview10)
        Me.GroupBox6.Controls.Add(Me.PictureListBox10)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.PicChngeSel10)
        Me.GroupBox6.Controls.Add(Me.PicSeladd10)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.PicListFont10)
        Me.GroupBox6.Controls.Add(Me.savePiclist10)
        Me.GroupBox6.Controls.Add(Me.PicListTime10)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.PiclistboxLbQty10)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(4, 71)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox6.TabIndex = 1656
        Me.GroupBox6.TabStop = False
        '
        'SavedPicList10
        '
        Me.SavedPicList10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList10.FlatAppearance.BorderSize = 0
        Me.SavedPicList10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedPicList10.Image = My.Resources.Resources.add
        Me.SavedPicList10.Location = New System.Drawing.Point(692, 38)
        Me.SavedPicList10.Name = "SavedPicList10"
        Me.SavedPicList10.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList10.TabIndex = 1649
        Me.SavedPicList10.UseVisualStyleBackColor = True
        '
        'PicSelSubtr10
        '
        Me.PicSelSubtr10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr10.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicSelSubtr10.Image = My.Resources.Resources.minus
        Me.PicSelSubtr10.Location = New System.Drawing.Point(692, 12)
        Me.PicSelSubtr10.Name = "PicSelSubtr10"
        Me.PicSelSubtr10.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr10.TabIndex = 1597
        Me.PicSelSubtr10.UseVisualStyleBackColor = True
        '
        'PicturePreview10
        '
        Me.PicturePreview10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview10.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview10.Name = "PicturePreview10"
        Me.PicturePreview10.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview10.TabIndex = 1598
        Me.PicturePreview10.TabStop = False
        '
        'PictureListBox10
        '
        Me.PictureListBox10.AllowDrop = True
        Me.PictureListBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
