Partial Class collage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ConfigPanel = New System.Windows.Forms.Panel()
        Me.TabControl8b = New System.Windows.Forms.TabControl()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox1 = New System.Windows.Forms.ListBox()
        Me.PicReduc1 = New System.Windows.Forms.Button()
        Me.PicBoxNormal1 = New System.Windows.Forms.Button()
        Me.SavedPicList1 = New System.Windows.Forms.Button()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.PicSelSubtr1 = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.PicChngeSel1 = New System.Windows.Forms.CheckBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.PicListTime1 = New System.Windows.Forms.TextBox()
        Me.PicListFont1 = New System.Windows.Forms.Button()
        Me.savePiclist1 = New System.Windows.Forms.Button()
        Me.PicSeladd1 = New System.Windows.Forms.Button()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty1 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox2 = New System.Windows.Forms.ListBox()
        Me.PicReduc2 = New System.Windows.Forms.Button()
        Me.PicBoxNormal2 = New System.Windows.Forms.Button()
        Me.SavedPicList2 = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PicSelSubtr2 = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.PicChngeSel2 = New System.Windows.Forms.CheckBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PicListTime2 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.PicListFont2 = New System.Windows.Forms.Button()
        Me.PicSeladd2 = New System.Windows.Forms.Button()
        Me.savePiclist2 = New System.Windows.Forms.Button()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty2 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox3 = New System.Windows.Forms.ListBox()
        Me.PicReduc3 = New System.Windows.Forms.Button()
        Me.PicBoxNormal3 = New System.Windows.Forms.Button()
        Me.SavedPicList3 = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.PicSelSubtr3 = New System.Windows.Forms.Button()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.PicChngeSel3 = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.PicSeladd3 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty3 = New System.Windows.Forms.Label()
        Me.savePiclist3 = New System.Windows.Forms.Button()
        Me.PicListFont3 = New System.Windows.Forms.Button()
        Me.PicListTime3 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox4 = New System.Windows.Forms.ListBox()
        Me.PicReduc4 = New System.Windows.Forms.Button()
        Me.PicBoxNormal4 = New System.Windows.Forms.Button()
        Me.SavedPicList4 = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PicSelSubtr4 = New System.Windows.Forms.Button()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty4 = New System.Windows.Forms.Label()
        Me.PicSeladd4 = New System.Windows.Forms.Button()
        Me.PicChngeSel4 = New System.Windows.Forms.CheckBox()
        Me.savePiclist4 = New System.Windows.Forms.Button()
        Me.PicListFont4 = New System.Windows.Forms.Button()
        Me.PicListTime4 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox5 = New System.Windows.Forms.ListBox()
        Me.PicReduc5 = New System.Windows.Forms.Button()
        Me.PicBoxNormal5 = New System.Windows.Forms.Button()
        Me.SavedPicList5 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PicSelSubtr5 = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty5 = New System.Windows.Forms.Label()
        Me.PicSeladd5 = New System.Windows.Forms.Button()
        Me.savePiclist5 = New System.Windows.Forms.Button()
        Me.PicListFont5 = New System.Windows.Forms.Button()
        Me.PicChngeSel5 = New System.Windows.Forms.CheckBox()
        Me.PicListTime5 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox6 = New System.Windows.Forms.ListBox()
        Me.PicReduc6 = New System.Windows.Forms.Button()
        Me.PicBoxNormal6 = New System.Windows.Forms.Button()
        Me.SavedPicList6 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PicSelSubtr6 = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty6 = New System.Windows.Forms.Label()
        Me.PicSeladd6 = New System.Windows.Forms.Button()
        Me.savePiclist6 = New System.Windows.Forms.Button()
        Me.PicListFont6 = New System.Windows.Forms.Button()
        Me.PicListTime6 = New System.Windows.Forms.TextBox()
        Me.PicChngeSel6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox7 = New System.Windows.Forms.ListBox()
        Me.PicReduc7 = New System.Windows.Forms.Button()
        Me.PicBoxNormal7 = New System.Windows.Forms.Button()
        Me.SavedPicList7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PicSelSubtr7 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty7 = New System.Windows.Forms.Label()
        Me.PicSeladd7 = New System.Windows.Forms.Button()
        Me.savePiclist7 = New System.Windows.Forms.Button()
        Me.PicListFont7 = New System.Windows.Forms.Button()
        Me.PicChngeSel7 = New System.Windows.Forms.CheckBox()
        Me.PicListTime7 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox8 = New System.Windows.Forms.ListBox()
        Me.PicReduc8 = New System.Windows.Forms.Button()
        Me.PicBoxNormal8 = New System.Windows.Forms.Button()
        Me.SavedPicList8 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PicSelSubtr8 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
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
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CloseWPTPnlMnu5a = New System.Windows.Forms.PictureBox()
        Me.Label1247 = New System.Windows.Forms.Label()
        Me.TimesMoved8 = New System.Windows.Forms.Label()
        Me.Label1249 = New System.Windows.Forms.Label()
        Me.TimesMoved7 = New System.Windows.Forms.Label()
        Me.Label1251 = New System.Windows.Forms.Label()
        Me.TimesMoved6 = New System.Windows.Forms.Label()
        Me.Label1253 = New System.Windows.Forms.Label()
        Me.TimesMoved5 = New System.Windows.Forms.Label()
        Me.Label1245 = New System.Windows.Forms.Label()
        Me.TimesMoved4 = New System.Windows.Forms.Label()
        Me.Label1243 = New System.Windows.Forms.Label()
        Me.TimesMoved3 = New System.Windows.Forms.Label()
        Me.Label1241 = New System.Windows.Forms.Label()
        Me.TimesMoved2 = New System.Windows.Forms.Label()
        Me.Label1240 = New System.Windows.Forms.Label()
        Me.TimesMoved1 = New System.Windows.Forms.Label()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox9 = New System.Windows.Forms.ListBox()
        Me.PicReduc9 = New System.Windows.Forms.Button()
        Me.PicBoxNormal9 = New System.Windows.Forms.Button()
        Me.SavedPicList9 = New System.Windows.Forms.Button()
        Me.PicChngeSel9 = New System.Windows.Forms.CheckBox()
        Me.PicSelSubtr9 = New System.Windows.Forms.Button()
        Me.PicListTime9 = New System.Windows.Forms.TextBox()
        Me.PicListFont9 = New System.Windows.Forms.Button()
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
        Me.PictureListBox10 = New System.Windows.Forms.ListBox()
        Me.PicReduc10 = New System.Windows.Forms.Button()
        Me.PicBoxNormal10 = New System.Windows.Forms.Button()
        Me.SavedPicList10 = New System.Windows.Forms.Button()
        Me.PicSelSubtr10 = New System.Windows.Forms.Button()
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
        Me.PictureListBox11 = New System.Windows.Forms.ListBox()
        Me.PicReduc11 = New System.Windows.Forms.Button()
        Me.PicBoxNormal11 = New System.Windows.Forms.Button()
        Me.SavedPicList11 = New System.Windows.Forms.Button()
        Me.PicSelSubtr11 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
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
        Me.PictureListBox12 = New System.Windows.Forms.ListBox()
        Me.PicReduc12 = New System.Windows.Forms.Button()
        Me.PicBoxNormal12 = New System.Windows.Forms.Button()
        Me.SavedPicList12 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PicSelSubtr12 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PicChngeSel12 = New System.Windows.Forms.CheckBox()
        Me.PicListTime12 = New System.Windows.Forms.TextBox()
        Me.PicListFont12 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty12 = New System.Windows.Forms.Label()
        Me.PicSeladd12 = New System.Windows.Forms.Button()
        Me.savePiclist12 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox13 = New System.Windows.Forms.ListBox()
        Me.PicReduc13 = New System.Windows.Forms.Button()
        Me.PicBoxNormal13 = New System.Windows.Forms.Button()
        Me.SavedPicList13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PicSelSubtr13 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty13 = New System.Windows.Forms.Label()
        Me.PicListFont13 = New System.Windows.Forms.Button()
        Me.PicChngeSel13 = New System.Windows.Forms.CheckBox()
        Me.PicListTime13 = New System.Windows.Forms.TextBox()
        Me.PicSeladd13 = New System.Windows.Forms.Button()
        Me.savePiclist13 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox14 = New System.Windows.Forms.ListBox()
        Me.PicReduc14 = New System.Windows.Forms.Button()
        Me.PicBoxNormal14 = New System.Windows.Forms.Button()
        Me.SavedPicList14 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PicSelSubtr14 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PiclistboxLbQty14 = New System.Windows.Forms.Label()
        Me.PicSeladd14 = New System.Windows.Forms.Button()
        Me.savePiclist14 = New System.Windows.Forms.Button()
        Me.PicListFont14 = New System.Windows.Forms.Button()
        Me.PicChngeSel14 = New System.Windows.Forms.CheckBox()
        Me.PicListTime14 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureListBox15 = New System.Windows.Forms.ListBox()
        Me.PicReduc15 = New System.Windows.Forms.Button()
        Me.PicBoxNormal15 = New System.Windows.Forms.Button()
        Me.SavedPicList15 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PicSelSubtr15 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PicListFont15 = New System.Windows.Forms.Button()
        Me.PicChngeSel15 = New System.Windows.Forms.CheckBox()
        Me.PicListTime15 = New System.Windows.Forms.TextBox()
        Me.PicSeladd15 = New System.Windows.Forms.Button()
        Me.savePiclist15 = New System.Windows.Forms.Button()
        Me.PiclistboxLbQty15 = New System.Windows.Forms.Label()
        Me.playergrpcontrls = New System.Windows.Forms.GroupBox()
        Me.PictureListBox16 = New System.Windows.Forms.ListBox()
        Me.PicReduc16 = New System.Windows.Forms.Button()
        Me.PicBoxNormal16 = New System.Windows.Forms.Button()
        Me.SavedPicList16 = New System.Windows.Forms.Button()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ExtpClose6 = New System.Windows.Forms.PictureBox()
        Me.Label1242 = New System.Windows.Forms.Label()
        Me.TimesMovedb8 = New System.Windows.Forms.Label()
        Me.Label1246 = New System.Windows.Forms.Label()
        Me.TimesMovedb7 = New System.Windows.Forms.Label()
        Me.Label1250 = New System.Windows.Forms.Label()
        Me.TimesMovedb6 = New System.Windows.Forms.Label()
        Me.Label1254 = New System.Windows.Forms.Label()
        Me.TimesMovedb5 = New System.Windows.Forms.Label()
        Me.Label1256 = New System.Windows.Forms.Label()
        Me.TimesMovedb4 = New System.Windows.Forms.Label()
        Me.Label1258 = New System.Windows.Forms.Label()
        Me.TimesMovedb3 = New System.Windows.Forms.Label()
        Me.Label1260 = New System.Windows.Forms.Label()
        Me.TimesMovedb2 = New System.Windows.Forms.Label()
        Me.Label1262 = New System.Windows.Forms.Label()
        Me.TimesMovedb1 = New System.Windows.Forms.Label()
        Me.Timer197 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer198 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer199 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer200 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer201 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer202 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer203 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer204 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer315 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer316 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer317 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer318 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer319 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer320 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer321 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer322 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer188 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer189 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer190 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer191 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer192 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer193 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer194 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer195 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog18 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog19 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog20 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog21 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog22 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog23 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog24 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog25 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog10 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog11 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog12 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog13 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog14 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog15 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog16 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog17 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog26 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog27 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog30 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog31 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog45 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog32 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog33 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog34 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog35 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog36 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog37 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog38 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog39 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog40 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog41 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog42 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog43 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog44 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer323 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer324 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer325 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer326 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer327 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer328 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer329 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer330 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog9 = New System.Windows.Forms.SaveFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfigPanel.SuspendLayout()
        Me.TabControl8b.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabControl10.SuspendLayout()
        Me.TabPage41.SuspendLayout()
        CType(Me.WebPiclose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.CloseWPTPnlMnu5a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.playergrpcontrls.SuspendLayout()
        Me.TabControl11.SuspendLayout()
        Me.TabPage43.SuspendLayout()
        CType(Me.ExtpClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ExtpClose6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Location = New System.Drawing.Point(864, 443)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 221)
        Me.Panel1.TabIndex = 5
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox7, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox8, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox6, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(420, 221)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.Location = New System.Drawing.Point(143, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(134, 215)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Location = New System.Drawing.Point(283, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(134, 215)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(134, 215)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Location = New System.Drawing.Point(864, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 221)
        Me.Panel2.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(420, 221)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 215)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(213, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(204, 215)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(864, 221)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(140, 222)
        Me.Panel3.TabIndex = 2
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(140, 222)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PictureBox5)
        Me.Panel4.Location = New System.Drawing.Point(1144, 221)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(140, 222)
        Me.Panel4.TabIndex = 4
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(140, 222)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Location = New System.Drawing.Point(1004, 221)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(140, 222)
        Me.Panel5.TabIndex = 3
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(140, 222)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'ConfigPanel
        '
        Me.ConfigPanel.Controls.Add(Me.TabControl8b)
        Me.ConfigPanel.Location = New System.Drawing.Point(0, 0)
        Me.ConfigPanel.Name = "ConfigPanel"
        Me.ConfigPanel.Size = New System.Drawing.Size(864, 664)
        Me.ConfigPanel.TabIndex = 0
        '
        'TabControl8b
        '
        Me.TabControl8b.Controls.Add(Me.TabPage26)
        Me.TabControl8b.Controls.Add(Me.TabPage27)
        Me.TabControl8b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl8b.Location = New System.Drawing.Point(0, 0)
        Me.TabControl8b.Name = "TabControl8b"
        Me.TabControl8b.SelectedIndex = 0
        Me.TabControl8b.Size = New System.Drawing.Size(864, 664)
        Me.TabControl8b.TabIndex = 0
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Black
        Me.TabPage26.Controls.Add(Me.GroupBox15)
        Me.TabPage26.Controls.Add(Me.GroupBox14)
        Me.TabPage26.Controls.Add(Me.GroupBox13)
        Me.TabPage26.Controls.Add(Me.GroupBox12)
        Me.TabPage26.Controls.Add(Me.GroupBox11)
        Me.TabPage26.Controls.Add(Me.GroupBox10)
        Me.TabPage26.Controls.Add(Me.GroupBox9)
        Me.TabPage26.Controls.Add(Me.GroupBox8)
        Me.TabPage26.Controls.Add(Me.TabControl10)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(856, 638)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Pictures List Options I - Listado de Opciones en Fotografias I"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PictureListBox1)
        Me.GroupBox15.Controls.Add(Me.PicReduc1)
        Me.GroupBox15.Controls.Add(Me.PicBoxNormal1)
        Me.GroupBox15.Controls.Add(Me.SavedPicList1)
        Me.GroupBox15.Controls.Add(Me.Label105)
        Me.GroupBox15.Controls.Add(Me.PicSelSubtr1)
        Me.GroupBox15.Controls.Add(Me.Label106)
        Me.GroupBox15.Controls.Add(Me.Label107)
        Me.GroupBox15.Controls.Add(Me.PicChngeSel1)
        Me.GroupBox15.Controls.Add(Me.Label108)
        Me.GroupBox15.Controls.Add(Me.Label109)
        Me.GroupBox15.Controls.Add(Me.PicListTime1)
        Me.GroupBox15.Controls.Add(Me.Label110)
        Me.GroupBox15.Controls.Add(Me.PicListFont1)
        Me.GroupBox15.Controls.Add(Me.PicSeladd1)
        Me.GroupBox15.Controls.Add(Me.savePiclist1)
        Me.GroupBox15.Controls.Add(Me.Label111)
        Me.GroupBox15.Controls.Add(Me.PiclistboxLbQty1)
        Me.GroupBox15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(10, 1)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(832, 64)
        Me.GroupBox15.TabIndex = 1658
        Me.GroupBox15.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox15, "Picture options  for Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opcione" & _
                "s de fotografias para el Cuadro 1.")
        '
        'PictureListBox1
        '
        Me.PictureListBox1.AllowDrop = True
        Me.PictureListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox1.FormattingEnabled = True
        Me.PictureListBox1.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox1.Name = "PictureListBox1"
        Me.PictureListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox1.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.PictureListBox1, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de Fotografias." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed o" & _
                "n Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el Cuadro de Fotografía " & _
                "1.")
        '
        'PicReduc1
        '
        Me.PicReduc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc1.FlatAppearance.BorderSize = 0
        Me.PicReduc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc1.Image = My.Resources.Resources.arrow_left
        Me.PicReduc1.Location = New System.Drawing.Point(803, 25)
        Me.PicReduc1.Name = "PicReduc1"
        Me.PicReduc1.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc1.TabIndex = 1657
        Me.ToolTip2.SetToolTip(Me.PicReduc1, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotograf" & _
                "ías.")
        Me.PicReduc1.UseVisualStyleBackColor = True
        '
        'PicBoxNormal1
        '
        Me.PicBoxNormal1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal1.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal1.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal1.Location = New System.Drawing.Point(803, 25)
        Me.PicBoxNormal1.Name = "PicBoxNormal1"
        Me.PicBoxNormal1.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal1.TabIndex = 1656
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal1, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotogra" & _
                "fías.")
        Me.PicBoxNormal1.UseVisualStyleBackColor = True
        Me.PicBoxNormal1.Visible = False
        '
        'SavedPicList1
        '
        Me.SavedPicList1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList1.FlatAppearance.BorderSize = 0
        Me.SavedPicList1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList1.Image = My.Resources.Resources.add
        Me.SavedPicList1.Location = New System.Drawing.Point(692, 37)
        Me.SavedPicList1.Name = "SavedPicList1"
        Me.SavedPicList1.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList1.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList1, "Cargar un listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SavedPicList1.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(43, 38)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(38, 13)
        Me.Label105.TabIndex = 1610
        Me.Label105.Text = "Timing"
        '
        'PicSelSubtr1
        '
        Me.PicSelSubtr1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr1.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr1.Image = My.Resources.Resources.minus
        Me.PicSelSubtr1.Location = New System.Drawing.Point(692, 14)
        Me.PicSelSubtr1.Name = "PicSelSubtr1"
        Me.PicSelSubtr1.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr1.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr1, "Remover selección.")
        Me.PicSelSubtr1.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label106.AutoSize = True
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label106.Location = New System.Drawing.Point(633, 18)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(25, 13)
        Me.Label106.TabIndex = 97
        Me.Label106.Text = "Add"
        '
        'Label107
        '
        Me.Label107.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(713, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(45, 13)
        Me.Label107.TabIndex = 1596
        Me.Label107.Text = "Remove"
        '
        'PicChngeSel1
        '
        Me.PicChngeSel1.AutoSize = True
        Me.PicChngeSel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicChngeSel1.Enabled = False
        Me.PicChngeSel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel1.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel1.Name = "PicChngeSel1"
        Me.PicChngeSel1.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel1.TabIndex = 23
        Me.PicChngeSel1.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.PicChngeSel1, "Seleccionar.")
        Me.PicChngeSel1.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(556, 29)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(0, 13)
        Me.Label108.TabIndex = 98
        '
        'PicListTime1
        '
        Me.PicListTime1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime1.Location = New System.Drawing.Point(7, 34)
        Me.PicListTime1.MaxLength = 4
        Me.PicListTime1.Name = "PicListTime1"
        Me.PicListTime1.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime1.TabIndex = 89
        Me.PicListTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.PicListTime1, "Sequencia de tiempo.")
        '
        'PicListFont1
        '
        Me.PicListFont1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont1.FlatAppearance.BorderSize = 0
        Me.PicListFont1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont1.Image = My.Resources.Resources.font
        Me.PicListFont1.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont1.Name = "PicListFont1"
        Me.PicListFont1.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont1.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.PicListFont1, "Tamaño y estilo de la letra.")
        Me.PicListFont1.UseVisualStyleBackColor = True
        '
        'savePiclist1
        '
        Me.savePiclist1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist1.FlatAppearance.BorderSize = 0
        Me.savePiclist1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist1.Image = My.Resources.Resources.page_save
        Me.savePiclist1.Location = New System.Drawing.Point(614, 38)
        Me.savePiclist1.Name = "savePiclist1"
        Me.savePiclist1.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist1.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.savePiclist1, "Guardar el listado de selecciones.")
        Me.savePiclist1.UseVisualStyleBackColor = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()

    End Sub

End Class
