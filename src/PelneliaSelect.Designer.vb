Partial Class PelneliaSelect
 Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PelneliaSelect))
        Me.TimedView = New System.Windows.Forms.CheckBox()
        Me.VoicePic = New System.Windows.Forms.PictureBox()
        Me.VoiceActive = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToggleTime = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FacelinksView = New System.Windows.Forms.CheckBox()
        Me.LinksView = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChngPelneliaPic = New System.Windows.Forms.PictureBox()
        Me.PictureTime = New System.Windows.Forms.TextBox()
        Me.TimedWebInp = New System.Windows.Forms.TextBox()
        Me.ResizeIFramesAll = New System.Windows.Forms.CheckBox()
        Me.AutomfrmColor = New System.Windows.Forms.CheckBox()
        Me.CPanelsOn = New System.Windows.Forms.PictureBox()
        Me.CPanelsOFF = New System.Windows.Forms.PictureBox()
        Me.moreoptions2 = New System.Windows.Forms.PictureBox()
        Me.MinimzwWidg = New System.Windows.Forms.PictureBox()
        Me.SelCue = New System.Windows.Forms.PictureBox()
        Me.drwlines = New System.Windows.Forms.CheckBox()
        Me.MusicCue = New System.Windows.Forms.RadioButton()
        Me.GoHomeBrw = New System.Windows.Forms.PictureBox()
        Me.PopOutVideoInt = New System.Windows.Forms.CheckBox()
        Me.PopOutWebInt = New System.Windows.Forms.CheckBox()
        Me.VideoPicToggle = New System.Windows.Forms.CheckBox()
        Me.chngInnerFpic4 = New System.Windows.Forms.PictureBox()
        Me.BorderStyle1 = New System.Windows.Forms.PictureBox()
        Me.BorderStyle2 = New System.Windows.Forms.PictureBox()
        Me.LoadRandCreate = New System.Windows.Forms.PictureBox()
        Me.BorderStyleNone = New System.Windows.Forms.PictureBox()
        Me.PicStyle4 = New System.Windows.Forms.PictureBox()
        Me.PicStyle1 = New System.Windows.Forms.PictureBox()
        Me.PicStyle3 = New System.Windows.Forms.PictureBox()
        Me.PicStyle2 = New System.Windows.Forms.PictureBox()
        Me.Reuse = New System.Windows.Forms.PictureBox()
        Me.LineEffects = New System.Windows.Forms.CheckBox()
        Me.ScenTxtChng2 = New System.Windows.Forms.TextBox()
        Me.FadeOutEffect = New System.Windows.Forms.CheckBox()
        Me.PicBoxesRstSizes = New System.Windows.Forms.PictureBox()
        Me.ResizeIFrameInc = New System.Windows.Forms.RadioButton()
        Me.ResizeIFrameReduc = New System.Windows.Forms.RadioButton()
        Me.PicOptionColor = New System.Windows.Forms.TextBox()
        Me.ChngInnerFrmClrs = New System.Windows.Forms.PictureBox()
        Me.RandHeights = New System.Windows.Forms.Button()
        Me.RandWidhts = New System.Windows.Forms.Button()
        Me.StopFrmResizing = New System.Windows.Forms.RadioButton()
        Me.RandSize = New System.Windows.Forms.Button()
        Me.RandLocation = New System.Windows.Forms.Button()
        Me.ExpandMainPic = New System.Windows.Forms.PictureBox()
        Me.ContractMainPic = New System.Windows.Forms.PictureBox()
        Me.ChangeMainPic = New System.Windows.Forms.PictureBox()
        Me.MousePelnelia = New System.Windows.Forms.CheckBox()
        Me.MouseX = New System.Windows.Forms.TextBox()
        Me.MouseY = New System.Windows.Forms.TextBox()
        Me.UserTime = New System.Windows.Forms.TextBox()
        Me.TimerVal = New System.Windows.Forms.Label()
        Me.PreviewTheWebOff = New System.Windows.Forms.CheckBox()
        Me.PreviewTheWeb = New System.Windows.Forms.CheckBox()
        Me.StartPlayer = New System.Windows.Forms.CheckBox()
        Me.StopPlayer = New System.Windows.Forms.CheckBox()
        Me.PelneliaShutdwn = New System.Windows.Forms.CheckBox()
        Me.ComputerShutdown = New System.Windows.Forms.CheckBox()
        Me.RepeatOperation = New System.Windows.Forms.CheckBox()
        Me.PinLocation = New System.Windows.Forms.PictureBox()
        Me.ToTrnOffTransp = New System.Windows.Forms.PictureBox()
        Me.ForceBrowsShtdwn = New System.Windows.Forms.PictureBox()
        Me.RestoreBrwsr = New System.Windows.Forms.PictureBox()
        Me.CollageTrans = New System.Windows.Forms.CheckBox()
        Me.PicsTopMode = New System.Windows.Forms.CheckBox()
        Me.MainPicTransp = New System.Windows.Forms.CheckBox()
        Me.LoadAWidget = New System.Windows.Forms.PictureBox()
        Me.Frames = New System.Windows.Forms.CheckBox()
        Me.VidPlay = New System.Windows.Forms.PictureBox()
        Me.VidStop = New System.Windows.Forms.PictureBox()
        Me.RepeatVid = New System.Windows.Forms.CheckBox()
        Me.VidMax = New System.Windows.Forms.CheckBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.VidMax2 = New System.Windows.Forms.CheckBox()
        Me.RepeatVid2 = New System.Windows.Forms.CheckBox()
        Me.VidPlay2 = New System.Windows.Forms.PictureBox()
        Me.VidStop2 = New System.Windows.Forms.PictureBox()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.VidMax3 = New System.Windows.Forms.CheckBox()
        Me.RepeatVid3 = New System.Windows.Forms.CheckBox()
        Me.VidPlay3 = New System.Windows.Forms.PictureBox()
        Me.VidStop3 = New System.Windows.Forms.PictureBox()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.VidMax4 = New System.Windows.Forms.CheckBox()
        Me.RepeatVid4 = New System.Windows.Forms.CheckBox()
        Me.VidPlay4 = New System.Windows.Forms.PictureBox()
        Me.VidStop4 = New System.Windows.Forms.PictureBox()
        Me.TrackBar5 = New System.Windows.Forms.TrackBar()
        Me.VidMax5 = New System.Windows.Forms.CheckBox()
        Me.RepeatVid5 = New System.Windows.Forms.CheckBox()
        Me.VidPlay5 = New System.Windows.Forms.PictureBox()
        Me.VidStop5 = New System.Windows.Forms.PictureBox()
        Me.ViewVidScr = New System.Windows.Forms.PictureBox()
        Me.ViewVidScr2 = New System.Windows.Forms.PictureBox()
        Me.ViewVidScr3 = New System.Windows.Forms.PictureBox()
        Me.ViewVidScr4 = New System.Windows.Forms.PictureBox()
        Me.ViewVidScr5 = New System.Windows.Forms.PictureBox()
        Me.MultipleVideoView = New System.Windows.Forms.RadioButton()
        Me.VideoMix = New System.Windows.Forms.RadioButton()
        Me.VideoSolo = New System.Windows.Forms.RadioButton()
        Me.ClearPlayLst = New System.Windows.Forms.PictureBox()
        Me.ClearPlayLst2 = New System.Windows.Forms.PictureBox()
        Me.ClearPlayLst3 = New System.Windows.Forms.PictureBox()
        Me.ClearPlayLst4 = New System.Windows.Forms.PictureBox()
        Me.ClearPlayLst5 = New System.Windows.Forms.PictureBox()
        Me.MaxiMode = New System.Windows.Forms.CheckBox()
        Me.VideoWeb = New System.Windows.Forms.RadioButton()
        Me.VidNone = New System.Windows.Forms.RadioButton()
        Me.PictureSolo = New System.Windows.Forms.RadioButton()
        Me.PicPause = New System.Windows.Forms.PictureBox()
        Me.PicStart = New System.Windows.Forms.PictureBox()
        Me.VolumeSliderTime = New System.Windows.Forms.TextBox()
        Me.AudioMix = New System.Windows.Forms.CheckBox()
        Me.ResetAllVIdeos = New System.Windows.Forms.PictureBox()
        Me.DeskMix = New System.Windows.Forms.RadioButton()
        Me.RecordCursor = New System.Windows.Forms.RadioButton()
        Me.RecordSound = New System.Windows.Forms.RadioButton()
        Me.RecordRegion = New System.Windows.Forms.PictureBox()
        Me.StartRecording = New System.Windows.Forms.PictureBox()
        Me.StopRecording = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.VideoTimng = New System.Windows.Forms.TextBox()
        Me.HideWOrld = New System.Windows.Forms.CheckBox()
        Me.VideoDeskMix = New System.Windows.Forms.RadioButton()
        Me.MaxWebPreviewSrn = New System.Windows.Forms.CheckBox()
        Me.WebArt = New System.Windows.Forms.RadioButton()
        Me.WebArtDisactivation = New System.Windows.Forms.RadioButton()
        Me.PauseWebWidgets = New System.Windows.Forms.CheckBox()
        Me.ActivateWidgetsBords = New System.Windows.Forms.CheckBox()
        Me.VideosFrameBorders = New System.Windows.Forms.CheckBox()
        Me.PicframeActBorder = New System.Windows.Forms.CheckBox()
        Me.AllSimultaneousFrmClr3 = New System.Windows.Forms.CheckBox()
        Me.TxtViewer = New System.Windows.Forms.PictureBox()
        Me.ChngPoPoutTxt = New System.Windows.Forms.TextBox()
        Me.TxtOption = New System.Windows.Forms.TextBox()
        Me.TxtCloser = New System.Windows.Forms.PictureBox()
        Me.chngPopTextColor = New System.Windows.Forms.PictureBox()
        Me.chngPopTextfnt = New System.Windows.Forms.PictureBox()
        Me.chngPopTextBckgColor = New System.Windows.Forms.PictureBox()
        Me.TextsMoving = New System.Windows.Forms.CheckBox()
        Me.ActvDJWidget = New System.Windows.Forms.CheckBox()
        Me.ActvFrameWidgets = New System.Windows.Forms.CheckBox()
        Me.TxtTopMode = New System.Windows.Forms.CheckBox()
        Me.TxtWebLinks = New System.Windows.Forms.CheckBox()
        Me.ViewAllTxts = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Offbtn = New System.Windows.Forms.PictureBox()
        Me.TimedPic = New System.Windows.Forms.CheckBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CountTemp = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.VideosQty4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.AddVideosArt4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AddVideosArt = New System.Windows.Forms.PictureBox()
        Me.VideosQty = New System.Windows.Forms.Label()
        Me.VidQty = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.VideosQty2 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.AddVideosArt2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.VideosQty3 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.AddVideosArt3 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TMovement = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.stopMfuctimer = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.srtMfuncTimer = New System.Windows.Forms.Button()
        Me.MfuncYlb = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MfuncXLb = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.GotoNextPage = New System.Windows.Forms.Label()
        Me.Label559 = New System.Windows.Forms.Label()
        Me.MsFSingleGoEjec = New System.Windows.Forms.Button()
        Me.MFuntSingSearch2 = New System.Windows.Forms.TextBox()
        Me.doMsearch2 = New System.Windows.Forms.CheckBox()
        Me.MFuntSingSearch = New System.Windows.Forms.TextBox()
        Me.mouseSingActnOpt1 = New System.Windows.Forms.TextBox()
        Me.mouseSinglePosY = New System.Windows.Forms.TextBox()
        Me.mouseSinglePosX = New System.Windows.Forms.TextBox()
        Me.Label561 = New System.Windows.Forms.Label()
        Me.Label562 = New System.Windows.Forms.Label()
        Me.Label515 = New System.Windows.Forms.Label()
        Me.Label522 = New System.Windows.Forms.Label()
        Me.Label521 = New System.Windows.Forms.Label()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Label520 = New System.Windows.Forms.Label()
        Me.MFuntSearch2 = New System.Windows.Forms.TextBox()
        Me.mouseOutGo = New System.Windows.Forms.Button()
        Me.mouseGo = New System.Windows.Forms.Button()
        Me.Label519 = New System.Windows.Forms.Label()
        Me.mousePosY = New System.Windows.Forms.TextBox()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.mousePosX = New System.Windows.Forms.TextBox()
        Me.mouseOutGo2 = New System.Windows.Forms.Button()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.doMsearch = New System.Windows.Forms.CheckBox()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.MFuntSearch = New System.Windows.Forms.TextBox()
        Me.mseSingleProChk = New System.Windows.Forms.CheckBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Label686 = New System.Windows.Forms.Label()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.Label558 = New System.Windows.Forms.Label()
        Me.mseSelectAllActive1 = New System.Windows.Forms.Button()
        Me.mseSelectIT1 = New System.Windows.Forms.Button()
        Me.MsFmultiGoEjec1 = New System.Windows.Forms.Button()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Label560 = New System.Windows.Forms.Label()
        Me.mseMultiProChk5 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk4 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk3 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk2 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk1 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch5b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch5 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch5a = New System.Windows.Forms.TextBox()
        Me.Label538 = New System.Windows.Forms.Label()
        Me.mouseActionOpt5 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult5 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult5 = New System.Windows.Forms.TextBox()
        Me.Label539 = New System.Windows.Forms.Label()
        Me.Label540 = New System.Windows.Forms.Label()
        Me.MmultFSearch4b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch4 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch4a = New System.Windows.Forms.TextBox()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.mouseActionOpt4 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult4 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult4 = New System.Windows.Forms.TextBox()
        Me.Label536 = New System.Windows.Forms.Label()
        Me.Label537 = New System.Windows.Forms.Label()
        Me.MmultFSearch3b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch3 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch3a = New System.Windows.Forms.TextBox()
        Me.Label532 = New System.Windows.Forms.Label()
        Me.mouseActionOpt3 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult3 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult3 = New System.Windows.Forms.TextBox()
        Me.Label533 = New System.Windows.Forms.Label()
        Me.Label534 = New System.Windows.Forms.Label()
        Me.MmultFSearch2b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch2 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch2a = New System.Windows.Forms.TextBox()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.mouseActionOpt2 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult2 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult2 = New System.Windows.Forms.TextBox()
        Me.Label530 = New System.Windows.Forms.Label()
        Me.Label531 = New System.Windows.Forms.Label()
        Me.MmultFSearch1b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch1 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch1a = New System.Windows.Forms.TextBox()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.mouseActionOpt1 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult1 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult1 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label512 = New System.Windows.Forms.Label()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Label689 = New System.Windows.Forms.Label()
        Me.Label688 = New System.Windows.Forms.Label()
        Me.Label687 = New System.Windows.Forms.Label()
        Me.mseSelectIT2 = New System.Windows.Forms.Button()
        Me.mseMultiProChk10 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk9 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk8 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk7 = New System.Windows.Forms.CheckBox()
        Me.MsFmultiGoEjec2 = New System.Windows.Forms.Button()
        Me.mseSelectAllActive2 = New System.Windows.Forms.Button()
        Me.mseMultiProChk6 = New System.Windows.Forms.CheckBox()
        Me.Label542 = New System.Windows.Forms.Label()
        Me.MmultFSearch10b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch10 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch10a = New System.Windows.Forms.TextBox()
        Me.Label543 = New System.Windows.Forms.Label()
        Me.mouseActionOpt10 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult10 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult10 = New System.Windows.Forms.TextBox()
        Me.Label544 = New System.Windows.Forms.Label()
        Me.Label545 = New System.Windows.Forms.Label()
        Me.MmultFSearch9b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch9 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch9a = New System.Windows.Forms.TextBox()
        Me.Label546 = New System.Windows.Forms.Label()
        Me.mouseActionOpt9 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult9 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult9 = New System.Windows.Forms.TextBox()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.Label548 = New System.Windows.Forms.Label()
        Me.MmultFSearch8b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch8 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch8a = New System.Windows.Forms.TextBox()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.mouseActionOpt8 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult8 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult8 = New System.Windows.Forms.TextBox()
        Me.Label550 = New System.Windows.Forms.Label()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.MmultFSearch7b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch7 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch7a = New System.Windows.Forms.TextBox()
        Me.Label552 = New System.Windows.Forms.Label()
        Me.mouseActionOpt7 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult7 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult7 = New System.Windows.Forms.TextBox()
        Me.Label553 = New System.Windows.Forms.Label()
        Me.Label554 = New System.Windows.Forms.Label()
        Me.MmultFSearch6b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch6 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch6a = New System.Windows.Forms.TextBox()
        Me.Label555 = New System.Windows.Forms.Label()
        Me.mouseActionOpt6 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult6 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult6 = New System.Windows.Forms.TextBox()
        Me.Label556 = New System.Windows.Forms.Label()
        Me.Label557 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TIMEDACTION = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.rXeje = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.rYeje = New System.Windows.Forms.Label()
        Me.rHeigth = New System.Windows.Forms.Label()
        Me.rWidth = New System.Windows.Forms.Label()
        Me.AddVideosArt5 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer33 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer34 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer35 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer36 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer26 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer27 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer28 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer341 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer342 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer343 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer344 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer353 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer354 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer355 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer356 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer352 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Label59 = New System.Windows.Forms.Label()
        CType(Me.VoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChngPelneliaPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPanelsOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPanelsOFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moreoptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelCue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoHomeBrw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngInnerFpic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderStyle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadRandCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorderStyleNone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStyle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxesRstSizes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChngInnerFrmClrs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpandMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContractMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PinLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToTrnOffTransp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForceBrowsShtdwn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RestoreBrwsr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadAWidget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidPlay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidStop2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidPlay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidStop3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidPlay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidStop4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidPlay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VidStop5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVidScr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVidScr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVidScr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVidScr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVidScr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClearPlayLst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClearPlayLst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClearPlayLst3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClearPlayLst4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClearPlayLst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetAllVIdeos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartRecording, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopRecording, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCloser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextfnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chngPopTextBckgColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Offbtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.AddVideosArt4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AddVideosArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AddVideosArt2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.AddVideosArt3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AddVideosArt5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimedView
        '
        Me.TimedView.AutoSize = True
        Me.TimedView.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TimedView.FlatAppearance.BorderSize = 0
        Me.TimedView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TimedView.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimedView.ForeColor = System.Drawing.Color.White
        Me.TimedView.Location = New System.Drawing.Point(45, 123)
        Me.TimedView.Name = "TimedView"
        Me.TimedView.Size = New System.Drawing.Size(63, 14)
        Me.TimedView.TabIndex = 21
        Me.TimedView.Text = "TIMED VIEW"
        Me.TimedView.UseVisualStyleBackColor = True
        '
        'VoicePic
        '
        Me.VoicePic.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.VoicePic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VoicePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VoicePic.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.VoicePic.Image = My.Resources.Resources.Mic
        Me.VoicePic.Location = New System.Drawing.Point(21, 47)
        Me.VoicePic.Name = "VoicePic"
        Me.VoicePic.Size = New System.Drawing.Size(16, 16)
        Me.VoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VoicePic.TabIndex = 20
        Me.VoicePic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VoicePic, "Pelnelia to Activate Voice on Positive Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Activar la Voz del Mensaje Positivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VoiceActive
        '
        Me.VoiceActive.AutoSize = True
        Me.VoiceActive.Checked = True
        Me.VoiceActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VoiceActive.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VoiceActive.FlatAppearance.BorderSize = 0
        Me.VoiceActive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VoiceActive.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoiceActive.ForeColor = System.Drawing.Color.White
        Me.VoiceActive.Location = New System.Drawing.Point(45, 48)
        Me.VoiceActive.Name = "VoiceActive"
        Me.VoiceActive.Size = New System.Drawing.Size(43, 15)
        Me.VoiceActive.TabIndex = 19
        Me.VoiceActive.Text = "VOICE"
        Me.VoiceActive.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.PictureBox2.Image = My.Resources.Resources.Tick
        Me.PictureBox2.Location = New System.Drawing.Point(21, 121)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Pelnelia to Select Timed View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Seleccionar Programación del Panorama.")
        '
        'ToggleTime
        '
        Me.ToggleTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleTime.Location = New System.Drawing.Point(45, 140)
        Me.ToggleTime.MaxLength = 2
        Me.ToggleTime.Name = "ToggleTime"
        Me.ToggleTime.ReadOnly = True
        Me.ToggleTime.Size = New System.Drawing.Size(30, 17)
        Me.ToggleTime.TabIndex = 17
        Me.ToggleTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.ToggleTime, "Enter View Change Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Tiempo del Cronómetro de" & _
        "l Panorama." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.PictureBox1.Image = My.Resources.Resources.Globe
        Me.PictureBox1.Location = New System.Drawing.Point(21, 95)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Pelnelia to Change View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para cambiar el Panorama.")
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.Image = My.Resources.Resources.Cross
        Me.CreatePictureBox1.Location = New System.Drawing.Point(21, 69)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 15
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Pelnelia to Return to Normal Lornerix Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para regresar al Modo Norm" & _
        "al de Lornerix.")
        '
        'FacelinksView
        '
        Me.FacelinksView.AutoSize = True
        Me.FacelinksView.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FacelinksView.FlatAppearance.BorderSize = 0
        Me.FacelinksView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FacelinksView.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacelinksView.ForeColor = System.Drawing.Color.White
        Me.FacelinksView.Location = New System.Drawing.Point(45, 96)
        Me.FacelinksView.Name = "FacelinksView"
        Me.FacelinksView.Size = New System.Drawing.Size(55, 15)
        Me.FacelinksView.TabIndex = 14
        Me.FacelinksView.Text = "FACLINKS"
        Me.FacelinksView.UseVisualStyleBackColor = True
        '
        'LinksView
        '
        Me.LinksView.AutoSize = True
        Me.LinksView.Checked = True
        Me.LinksView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LinksView.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinksView.FlatAppearance.BorderSize = 0
        Me.LinksView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LinksView.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinksView.ForeColor = System.Drawing.Color.White
        Me.LinksView.Location = New System.Drawing.Point(45, 71)
        Me.LinksView.Name = "LinksView"
        Me.LinksView.Size = New System.Drawing.Size(42, 15)
        Me.LinksView.TabIndex = 13
        Me.LinksView.Text = "LINKS"
        Me.LinksView.UseVisualStyleBackColor = True
        '
        'ChngPelneliaPic
        '
        Me.ChngPelneliaPic.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ChngPelneliaPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ChngPelneliaPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngPelneliaPic.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ChngPelneliaPic.Image = My.Resources.Resources.camera
        Me.ChngPelneliaPic.Location = New System.Drawing.Point(22, 166)
        Me.ChngPelneliaPic.Name = "ChngPelneliaPic"
        Me.ChngPelneliaPic.Size = New System.Drawing.Size(15, 16)
        Me.ChngPelneliaPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngPelneliaPic.TabIndex = 23
        Me.ChngPelneliaPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngPelneliaPic, "Change Lornerix Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía de Lornerix.")
        '
        'PictureTime
        '
        Me.PictureTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureTime.Location = New System.Drawing.Point(45, 185)
        Me.PictureTime.MaxLength = 2
        Me.PictureTime.Name = "PictureTime"
        Me.PictureTime.ReadOnly = True
        Me.PictureTime.Size = New System.Drawing.Size(30, 17)
        Me.PictureTime.TabIndex = 25
        Me.PictureTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PictureTime, "Enter Picture Frame Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Tiempo d" & _
        "el Cronómetro del Marco de Fotografía." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TimedWebInp
        '
        Me.TimedWebInp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimedWebInp.Location = New System.Drawing.Point(45, 226)
        Me.TimedWebInp.MaxLength = 4
        Me.TimedWebInp.Name = "TimedWebInp"
        Me.TimedWebInp.ReadOnly = True
        Me.TimedWebInp.Size = New System.Drawing.Size(30, 17)
        Me.TimedWebInp.TabIndex = 28
        Me.TimedWebInp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TimedWebInp, "Enter External Navigating Web Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar " & _
        "Tiempo del Cronómetro del Navegador Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ResizeIFramesAll
        '
        Me.ResizeIFramesAll.AutoSize = True
        Me.ResizeIFramesAll.BackColor = System.Drawing.Color.Black
        Me.ResizeIFramesAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResizeIFramesAll.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ResizeIFramesAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResizeIFramesAll.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizeIFramesAll.ForeColor = System.Drawing.Color.White
        Me.ResizeIFramesAll.Location = New System.Drawing.Point(534, 422)
        Me.ResizeIFramesAll.Name = "ResizeIFramesAll"
        Me.ResizeIFramesAll.Size = New System.Drawing.Size(12, 11)
        Me.ResizeIFramesAll.TabIndex = 2037
        Me.ToolTip1.SetToolTip(Me.ResizeIFramesAll, "Apply Increase or Decrease to all Picture Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aplicar e" & _
        "l Incremento o Disminución en todos los Bordes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Marcos de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResizeIFramesAll.UseVisualStyleBackColor = False
        '
        'AutomfrmColor
        '
        Me.AutomfrmColor.AutoSize = True
        Me.AutomfrmColor.BackColor = System.Drawing.Color.Black
        Me.AutomfrmColor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutomfrmColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AutomfrmColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutomfrmColor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutomfrmColor.ForeColor = System.Drawing.Color.White
        Me.AutomfrmColor.Location = New System.Drawing.Point(89, 194)
        Me.AutomfrmColor.Name = "AutomfrmColor"
        Me.AutomfrmColor.Size = New System.Drawing.Size(12, 11)
        Me.AutomfrmColor.TabIndex = 2020
        Me.ToolTip1.SetToolTip(Me.AutomfrmColor, "Change all Frames Color randomly automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "every 10 seconds.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar e" & _
        "l Color de los Cuadros al azar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automáticamente cada 10 segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AutomfrmColor.UseVisualStyleBackColor = False
        '
        'CPanelsOn
        '
        Me.CPanelsOn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CPanelsOn.BackColor = System.Drawing.Color.Black
        Me.CPanelsOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPanelsOn.Image = My.Resources.Resources.lightbulb
        Me.CPanelsOn.Location = New System.Drawing.Point(45, 36)
        Me.CPanelsOn.Name = "CPanelsOn"
        Me.CPanelsOn.Size = New System.Drawing.Size(13, 13)
        Me.CPanelsOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CPanelsOn.TabIndex = 2031
        Me.CPanelsOn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CPanelsOn, "View the Picture Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visua" & _
        "lizar los Marcos de los Cuadros de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CPanelsOFF
        '
        Me.CPanelsOFF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CPanelsOFF.BackColor = System.Drawing.Color.Black
        Me.CPanelsOFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPanelsOFF.Image = My.Resources.Resources.lightbulb_off
        Me.CPanelsOFF.Location = New System.Drawing.Point(60, 36)
        Me.CPanelsOFF.Name = "CPanelsOFF"
        Me.CPanelsOFF.Size = New System.Drawing.Size(13, 13)
        Me.CPanelsOFF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CPanelsOFF.TabIndex = 2030
        Me.CPanelsOFF.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CPanelsOFF, "Hide the Picture Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar l" & _
        "os Marcos de los Cuadros de las Fotografías.")
        '
        'moreoptions2
        '
        Me.moreoptions2.BackColor = System.Drawing.Color.Black
        Me.moreoptions2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.moreoptions2.Image = My.Resources.Resources.arrow_left
        Me.moreoptions2.Location = New System.Drawing.Point(515, 352)
        Me.moreoptions2.Name = "moreoptions2"
        Me.moreoptions2.Size = New System.Drawing.Size(12, 12)
        Me.moreoptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moreoptions2.TabIndex = 1981
        Me.moreoptions2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.moreoptions2, "Click for opcions compact mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para modo compacto de opcio" & _
        "nes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MinimzwWidg
        '
        Me.MinimzwWidg.BackColor = System.Drawing.Color.Black
        Me.MinimzwWidg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimzwWidg.Image = My.Resources.Resources.minus
        Me.MinimzwWidg.Location = New System.Drawing.Point(515, 367)
        Me.MinimzwWidg.Name = "MinimzwWidg"
        Me.MinimzwWidg.Size = New System.Drawing.Size(13, 13)
        Me.MinimzwWidg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimzwWidg.TabIndex = 1941
        Me.MinimzwWidg.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimzwWidg, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'SelCue
        '
        Me.SelCue.BackColor = System.Drawing.Color.Black
        Me.SelCue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelCue.Image = My.Resources.Resources.music_beam
        Me.SelCue.Location = New System.Drawing.Point(480, 331)
        Me.SelCue.Name = "SelCue"
        Me.SelCue.Size = New System.Drawing.Size(12, 12)
        Me.SelCue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SelCue.TabIndex = 1946
        Me.SelCue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SelCue, "Cue a selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programar una selección para escuchar.")
        '
        'drwlines
        '
        Me.drwlines.AutoSize = True
        Me.drwlines.BackColor = System.Drawing.Color.Black
        Me.drwlines.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.drwlines.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.drwlines.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.drwlines.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drwlines.ForeColor = System.Drawing.Color.White
        Me.drwlines.Location = New System.Drawing.Point(475, 308)
        Me.drwlines.Name = "drwlines"
        Me.drwlines.Size = New System.Drawing.Size(88, 17)
        Me.drwlines.TabIndex = 1969
        Me.drwlines.Text = "Draw - Write   "
        Me.ToolTip1.SetToolTip(Me.drwlines, resources.GetString("drwlines.ToolTip"))
        Me.drwlines.UseVisualStyleBackColor = False
        '
        'MusicCue
        '
        Me.MusicCue.AutoSize = True
        Me.MusicCue.BackColor = System.Drawing.Color.Black
        Me.MusicCue.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MusicCue.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MusicCue.FlatAppearance.BorderSize = 0
        Me.MusicCue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MusicCue.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MusicCue.ForeColor = System.Drawing.Color.White
        Me.MusicCue.Location = New System.Drawing.Point(492, 329)
        Me.MusicCue.Name = "MusicCue"
        Me.MusicCue.Size = New System.Drawing.Size(72, 17)
        Me.MusicCue.TabIndex = 1945
        Me.MusicCue.Text = "Music Cue"
        Me.ToolTip1.SetToolTip(Me.MusicCue, resources.GetString("MusicCue.ToolTip"))
        Me.MusicCue.UseVisualStyleBackColor = False
        '
        'GoHomeBrw
        '
        Me.GoHomeBrw.BackColor = System.Drawing.Color.Black
        Me.GoHomeBrw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoHomeBrw.Image = My.Resources.Resources.application_home
        Me.GoHomeBrw.Location = New System.Drawing.Point(570, 134)
        Me.GoHomeBrw.Name = "GoHomeBrw"
        Me.GoHomeBrw.Size = New System.Drawing.Size(8, 8)
        Me.GoHomeBrw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GoHomeBrw.TabIndex = 2015
        Me.GoHomeBrw.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GoHomeBrw, "Go to the Home page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir" & _
        " a la Página de Inicio guardada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PopOutVideoInt
        '
        Me.PopOutVideoInt.AutoSize = True
        Me.PopOutVideoInt.BackColor = System.Drawing.Color.Black
        Me.PopOutVideoInt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PopOutVideoInt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutVideoInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutVideoInt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutVideoInt.ForeColor = System.Drawing.Color.White
        Me.PopOutVideoInt.Location = New System.Drawing.Point(471, 155)
        Me.PopOutVideoInt.Name = "PopOutVideoInt"
        Me.PopOutVideoInt.Size = New System.Drawing.Size(94, 30)
        Me.PopOutVideoInt.TabIndex = 1964
        Me.PopOutVideoInt.Text = "Cover Frame     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "└ Video Screen "
        Me.ToolTip1.SetToolTip(Me.PopOutVideoInt, "Toggle Screen between the Video Screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Cover Picture Design Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inte" & _
        "rcambiar el Panorama entre el Video y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Fotografía del Cuadro 1 ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutVideoInt.UseVisualStyleBackColor = False
        '
        'PopOutWebInt
        '
        Me.PopOutWebInt.AutoSize = True
        Me.PopOutWebInt.BackColor = System.Drawing.Color.Black
        Me.PopOutWebInt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PopOutWebInt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutWebInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutWebInt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutWebInt.ForeColor = System.Drawing.Color.White
        Me.PopOutWebInt.Location = New System.Drawing.Point(471, 128)
        Me.PopOutWebInt.Name = "PopOutWebInt"
        Me.PopOutWebInt.Size = New System.Drawing.Size(94, 30)
        Me.PopOutWebInt.TabIndex = 1963
        Me.PopOutWebInt.Text = "Cover Frame     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "└ Web Browser"
        Me.ToolTip1.SetToolTip(Me.PopOutWebInt, resources.GetString("PopOutWebInt.ToolTip"))
        Me.PopOutWebInt.UseVisualStyleBackColor = False
        '
        'VideoPicToggle
        '
        Me.VideoPicToggle.AutoSize = True
        Me.VideoPicToggle.BackColor = System.Drawing.Color.Black
        Me.VideoPicToggle.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VideoPicToggle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VideoPicToggle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideoPicToggle.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoPicToggle.ForeColor = System.Drawing.Color.White
        Me.VideoPicToggle.Location = New System.Drawing.Point(471, 183)
        Me.VideoPicToggle.Name = "VideoPicToggle"
        Me.VideoPicToggle.Size = New System.Drawing.Size(94, 30)
        Me.VideoPicToggle.TabIndex = 1961
        Me.VideoPicToggle.Text = "Frames 9 -16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "└ Video Screen "
        Me.ToolTip1.SetToolTip(Me.VideoPicToggle, "Toggle Screens between the Video and Picture Design Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inte" & _
        "rcambiar los Panoramas entre los Marcos de Video y Fotografías.")
        Me.VideoPicToggle.UseVisualStyleBackColor = False
        '
        'chngInnerFpic4
        '
        Me.chngInnerFpic4.BackColor = System.Drawing.Color.Black
        Me.chngInnerFpic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chngInnerFpic4.Image = My.Resources.Resources.photos
        Me.chngInnerFpic4.Location = New System.Drawing.Point(51, 249)
        Me.chngInnerFpic4.Name = "chngInnerFpic4"
        Me.chngInnerFpic4.Size = New System.Drawing.Size(16, 16)
        Me.chngInnerFpic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chngInnerFpic4.TabIndex = 1954
        Me.chngInnerFpic4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.chngInnerFpic4, "Add a Picture to the Frames Borders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir un" & _
        "a Fotografía al Borde del Cuadro.")
        '
        'BorderStyle1
        '
        Me.BorderStyle1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BorderStyle1.BackColor = System.Drawing.Color.Black
        Me.BorderStyle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderStyle1.Image = My.Resources.Resources.list_16xMD
        Me.BorderStyle1.Location = New System.Drawing.Point(52, 126)
        Me.BorderStyle1.Name = "BorderStyle1"
        Me.BorderStyle1.Size = New System.Drawing.Size(14, 14)
        Me.BorderStyle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderStyle1.TabIndex = 2012
        Me.BorderStyle1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BorderStyle1, "Change Picture Frame to 3D Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Cuadr" & _
        "o de la Fotografía a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo 3 Dimensional.")
        '
        'BorderStyle2
        '
        Me.BorderStyle2.BackColor = System.Drawing.Color.Black
        Me.BorderStyle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderStyle2.Image = My.Resources.Resources.list_16xSM
        Me.BorderStyle2.Location = New System.Drawing.Point(37, 126)
        Me.BorderStyle2.Name = "BorderStyle2"
        Me.BorderStyle2.Size = New System.Drawing.Size(14, 14)
        Me.BorderStyle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
