<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatePic1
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CoverPageMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.picpanel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picpanel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.picpanel3 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.picpanel4 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.picpanel5 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.picpanel6 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.picpanel7 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.picpanel8 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.picpanel9 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.picpanel10 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.picpanel11 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.picpanel12 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.picpanel13 = New System.Windows.Forms.Panel()
        Me.Panel208 = New System.Windows.Forms.Panel()
        Me.Panel209 = New System.Windows.Forms.Panel()
        Me.Panel210 = New System.Windows.Forms.Panel()
        Me.Panel211 = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.picpanel14 = New System.Windows.Forms.Panel()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.picpanel15 = New System.Windows.Forms.Panel()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.picpanel16 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.picpanel17 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.picpanel18 = New System.Windows.Forms.Panel()
        Me.Panel203 = New System.Windows.Forms.Panel()
        Me.Panel204 = New System.Windows.Forms.Panel()
        Me.Panel205 = New System.Windows.Forms.Panel()
        Me.Panel206 = New System.Windows.Forms.Panel()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.picpanel19 = New System.Windows.Forms.Panel()
        Me.Panel113 = New System.Windows.Forms.Panel()
        Me.Panel114 = New System.Windows.Forms.Panel()
        Me.Panel115 = New System.Windows.Forms.Panel()
        Me.Panel116 = New System.Windows.Forms.Panel()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.picpanel20 = New System.Windows.Forms.Panel()
        Me.Panel108 = New System.Windows.Forms.Panel()
        Me.Panel109 = New System.Windows.Forms.Panel()
        Me.Panel110 = New System.Windows.Forms.Panel()
        Me.Panel111 = New System.Windows.Forms.Panel()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.picpanel21 = New System.Windows.Forms.Panel()
        Me.Panel103 = New System.Windows.Forms.Panel()
        Me.Panel104 = New System.Windows.Forms.Panel()
        Me.Panel105 = New System.Windows.Forms.Panel()
        Me.Panel106 = New System.Windows.Forms.Panel()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.picpanel22 = New System.Windows.Forms.Panel()
        Me.Panel98 = New System.Windows.Forms.Panel()
        Me.Panel99 = New System.Windows.Forms.Panel()
        Me.Panel100 = New System.Windows.Forms.Panel()
        Me.Panel101 = New System.Windows.Forms.Panel()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.picpanel23 = New System.Windows.Forms.Panel()
        Me.Panel93 = New System.Windows.Forms.Panel()
        Me.Panel94 = New System.Windows.Forms.Panel()
        Me.Panel95 = New System.Windows.Forms.Panel()
        Me.Panel96 = New System.Windows.Forms.Panel()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.picpanel24 = New System.Windows.Forms.Panel()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.Panel90 = New System.Windows.Forms.Panel()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.picpanel25 = New System.Windows.Forms.Panel()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.picpanel26 = New System.Windows.Forms.Panel()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.picpanel27 = New System.Windows.Forms.Panel()
        Me.Panel153 = New System.Windows.Forms.Panel()
        Me.Panel154 = New System.Windows.Forms.Panel()
        Me.Panel155 = New System.Windows.Forms.Panel()
        Me.Panel156 = New System.Windows.Forms.Panel()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.picpanel28 = New System.Windows.Forms.Panel()
        Me.Panel148 = New System.Windows.Forms.Panel()
        Me.Panel149 = New System.Windows.Forms.Panel()
        Me.Panel150 = New System.Windows.Forms.Panel()
        Me.Panel151 = New System.Windows.Forms.Panel()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.picpanel29 = New System.Windows.Forms.Panel()
        Me.Panel143 = New System.Windows.Forms.Panel()
        Me.Panel144 = New System.Windows.Forms.Panel()
        Me.Panel145 = New System.Windows.Forms.Panel()
        Me.Panel146 = New System.Windows.Forms.Panel()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.picpanel30 = New System.Windows.Forms.Panel()
        Me.Panel138 = New System.Windows.Forms.Panel()
        Me.Panel139 = New System.Windows.Forms.Panel()
        Me.Panel140 = New System.Windows.Forms.Panel()
        Me.Panel141 = New System.Windows.Forms.Panel()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.picpanel31 = New System.Windows.Forms.Panel()
        Me.Panel133 = New System.Windows.Forms.Panel()
        Me.Panel134 = New System.Windows.Forms.Panel()
        Me.Panel135 = New System.Windows.Forms.Panel()
        Me.Panel136 = New System.Windows.Forms.Panel()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.picpanel32 = New System.Windows.Forms.Panel()
        Me.Panel128 = New System.Windows.Forms.Panel()
        Me.Panel129 = New System.Windows.Forms.Panel()
        Me.Panel130 = New System.Windows.Forms.Panel()
        Me.Panel131 = New System.Windows.Forms.Panel()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.picpanel33 = New System.Windows.Forms.Panel()
        Me.Panel123 = New System.Windows.Forms.Panel()
        Me.Panel124 = New System.Windows.Forms.Panel()
        Me.Panel125 = New System.Windows.Forms.Panel()
        Me.Panel126 = New System.Windows.Forms.Panel()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.picpanel34 = New System.Windows.Forms.Panel()
        Me.Panel118 = New System.Windows.Forms.Panel()
        Me.Panel119 = New System.Windows.Forms.Panel()
        Me.Panel120 = New System.Windows.Forms.Panel()
        Me.Panel121 = New System.Windows.Forms.Panel()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.picpanel35 = New System.Windows.Forms.Panel()
        Me.Panel173 = New System.Windows.Forms.Panel()
        Me.Panel174 = New System.Windows.Forms.Panel()
        Me.Panel175 = New System.Windows.Forms.Panel()
        Me.Panel176 = New System.Windows.Forms.Panel()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.picpanel36 = New System.Windows.Forms.Panel()
        Me.Panel168 = New System.Windows.Forms.Panel()
        Me.Panel169 = New System.Windows.Forms.Panel()
        Me.Panel170 = New System.Windows.Forms.Panel()
        Me.Panel171 = New System.Windows.Forms.Panel()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.picpanel37 = New System.Windows.Forms.Panel()
        Me.Panel163 = New System.Windows.Forms.Panel()
        Me.Panel164 = New System.Windows.Forms.Panel()
        Me.Panel165 = New System.Windows.Forms.Panel()
        Me.Panel166 = New System.Windows.Forms.Panel()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.picpanel38 = New System.Windows.Forms.Panel()
        Me.Panel158 = New System.Windows.Forms.Panel()
        Me.Panel159 = New System.Windows.Forms.Panel()
        Me.Panel160 = New System.Windows.Forms.Panel()
        Me.Panel161 = New System.Windows.Forms.Panel()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.picpanel39 = New System.Windows.Forms.Panel()
        Me.Panel243 = New System.Windows.Forms.Panel()
        Me.Panel244 = New System.Windows.Forms.Panel()
        Me.Panel245 = New System.Windows.Forms.Panel()
        Me.Panel246 = New System.Windows.Forms.Panel()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.picpanel40 = New System.Windows.Forms.Panel()
        Me.Panel238 = New System.Windows.Forms.Panel()
        Me.Panel239 = New System.Windows.Forms.Panel()
        Me.Panel240 = New System.Windows.Forms.Panel()
        Me.Panel241 = New System.Windows.Forms.Panel()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.picpanel41 = New System.Windows.Forms.Panel()
        Me.Panel233 = New System.Windows.Forms.Panel()
        Me.Panel234 = New System.Windows.Forms.Panel()
        Me.Panel235 = New System.Windows.Forms.Panel()
        Me.Panel236 = New System.Windows.Forms.Panel()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.picpanel42 = New System.Windows.Forms.Panel()
        Me.Panel228 = New System.Windows.Forms.Panel()
        Me.Panel229 = New System.Windows.Forms.Panel()
        Me.Panel230 = New System.Windows.Forms.Panel()
        Me.Panel231 = New System.Windows.Forms.Panel()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.picpanel43 = New System.Windows.Forms.Panel()
        Me.Panel188 = New System.Windows.Forms.Panel()
        Me.Panel189 = New System.Windows.Forms.Panel()
        Me.Panel190 = New System.Windows.Forms.Panel()
        Me.Panel191 = New System.Windows.Forms.Panel()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.picpanel44 = New System.Windows.Forms.Panel()
        Me.Panel218 = New System.Windows.Forms.Panel()
        Me.Panel219 = New System.Windows.Forms.Panel()
        Me.Panel220 = New System.Windows.Forms.Panel()
        Me.Panel221 = New System.Windows.Forms.Panel()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.picpanel45 = New System.Windows.Forms.Panel()
        Me.Panel213 = New System.Windows.Forms.Panel()
        Me.Panel214 = New System.Windows.Forms.Panel()
        Me.Panel215 = New System.Windows.Forms.Panel()
        Me.Panel216 = New System.Windows.Forms.Panel()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.picpanel46 = New System.Windows.Forms.Panel()
        Me.Panel198 = New System.Windows.Forms.Panel()
        Me.Panel199 = New System.Windows.Forms.Panel()
        Me.Panel200 = New System.Windows.Forms.Panel()
        Me.Panel201 = New System.Windows.Forms.Panel()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.picpanel47 = New System.Windows.Forms.Panel()
        Me.Panel193 = New System.Windows.Forms.Panel()
        Me.Panel194 = New System.Windows.Forms.Panel()
        Me.Panel195 = New System.Windows.Forms.Panel()
        Me.Panel196 = New System.Windows.Forms.Panel()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.picpanel48 = New System.Windows.Forms.Panel()
        Me.Panel178 = New System.Windows.Forms.Panel()
        Me.Panel179 = New System.Windows.Forms.Panel()
        Me.Panel180 = New System.Windows.Forms.Panel()
        Me.Panel181 = New System.Windows.Forms.Panel()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.picpanel49 = New System.Windows.Forms.Panel()
        Me.Panel183 = New System.Windows.Forms.Panel()
        Me.Panel184 = New System.Windows.Forms.Panel()
        Me.Panel185 = New System.Windows.Forms.Panel()
        Me.Panel186 = New System.Windows.Forms.Panel()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.picpanel50 = New System.Windows.Forms.Panel()
        Me.Panel223 = New System.Windows.Forms.Panel()
        Me.Panel224 = New System.Windows.Forms.Panel()
        Me.Panel225 = New System.Windows.Forms.Panel()
        Me.Panel226 = New System.Windows.Forms.Panel()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.MovingText1 = New System.Windows.Forms.Label()
        Me.MovingText2 = New System.Windows.Forms.Label()
        Me.MovingText3 = New System.Windows.Forms.Label()
        Me.MovingText4 = New System.Windows.Forms.Label()
        Me.MovingText5 = New System.Windows.Forms.Label()
        Me.MovingText6 = New System.Windows.Forms.Label()
        Me.MovingText7 = New System.Windows.Forms.Label()
        Me.MovingText8 = New System.Windows.Forms.Label()
        Me.MovingText9 = New System.Windows.Forms.Label()
        Me.MovingText10 = New System.Windows.Forms.Label()
        Me.MovingText11 = New System.Windows.Forms.Label()
        Me.MovingText12 = New System.Windows.Forms.Label()
        Me.MovingText13 = New System.Windows.Forms.Label()
        Me.MovingText14 = New System.Windows.Forms.Label()
        Me.MovingText15 = New System.Windows.Forms.Label()
        Me.MovingText16 = New System.Windows.Forms.Label()
        Me.MovingText17 = New System.Windows.Forms.Label()
        Me.MovingText18 = New System.Windows.Forms.Label()
        Me.MovingText19 = New System.Windows.Forms.Label()
        Me.MovingText20 = New System.Windows.Forms.Label()
        Me.MovingText21 = New System.Windows.Forms.Label()
        Me.MovingText22 = New System.Windows.Forms.Label()
        Me.MovingText23 = New System.Windows.Forms.Label()
        Me.MovingText24 = New System.Windows.Forms.Label()
        Me.MovingText25 = New System.Windows.Forms.Label()
        Me.MovingText26 = New System.Windows.Forms.Label()
        Me.MovingText27 = New System.Windows.Forms.Label()
        Me.MovingText28 = New System.Windows.Forms.Label()
        Me.MovingText29 = New System.Windows.Forms.Label()
        Me.MovingText30 = New System.Windows.Forms.Label()
        Me.MovingText31 = New System.Windows.Forms.Label()
        Me.MovingText32 = New System.Windows.Forms.Label()
        Me.MovingText33 = New System.Windows.Forms.Label()
        Me.MovingText34 = New System.Windows.Forms.Label()
        Me.MovingText35 = New System.Windows.Forms.Label()
        Me.MovingText36 = New System.Windows.Forms.Label()
        Me.MovingText37 = New System.Windows.Forms.Label()
        Me.MovingText38 = New System.Windows.Forms.Label()
        Me.MovingText39 = New System.Windows.Forms.Label()
        Me.MovingText40 = New System.Windows.Forms.Label()
        Me.MovingText41 = New System.Windows.Forms.Label()
        Me.MovingText42 = New System.Windows.Forms.Label()
        Me.MovingText43 = New System.Windows.Forms.Label()
        Me.MovingText44 = New System.Windows.Forms.Label()
        Me.MovingText45 = New System.Windows.Forms.Label()
        Me.MovingText46 = New System.Windows.Forms.Label()
        Me.MovingText47 = New System.Windows.Forms.Label()
        Me.MovingText48 = New System.Windows.Forms.Label()
        Me.MovingText49 = New System.Windows.Forms.Label()
        Me.MovingText50 = New System.Windows.Forms.Label()
        Me.CreateRichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.CreateRichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer247 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverPageMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel12.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel13.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel14.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel15.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel16.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel17.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel18.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel19.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel20.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel21.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel22.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel23.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel24.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel25.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel26.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel27.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel28.SuspendLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel29.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel30.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel31.SuspendLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel32.SuspendLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel33.SuspendLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel34.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel35.SuspendLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel36.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel37.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel38.SuspendLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel39.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel40.SuspendLayout()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel41.SuspendLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel42.SuspendLayout()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel43.SuspendLayout()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel44.SuspendLayout()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel45.SuspendLayout()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel46.SuspendLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel47.SuspendLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel48.SuspendLayout()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel49.SuspendLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picpanel50.SuspendLayout()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(237, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 440)
        Me.Panel1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Panel1, "Resize Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño del Marco.")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 435)
        Me.Panel2.MinimumSize = New System.Drawing.Size(0, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(237, 5)
        Me.Panel2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Panel2, "Resize Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño del Marco.")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 435)
        Me.Panel3.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Panel3, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(5, 0)
        Me.Panel4.MinimumSize = New System.Drawing.Size(0, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(232, 5)
        Me.Panel4.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Panel4, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = Global.PELNELIA.My.Resources.Resources.FinalArt2
        Me.CreatePictureBox1.Image = Global.PELNELIA.My.Resources.Resources.FinalArt2
        Me.CreatePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(242, 440)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 5
        Me.CreatePictureBox1.TabStop = False
        '
        'CoverPageMediaPlayer
        '
        Me.CoverPageMediaPlayer.Enabled = True
        Me.CoverPageMediaPlayer.Location = New System.Drawing.Point(0, 0)
        Me.CoverPageMediaPlayer.Name = "CoverPageMediaPlayer"
        Me.CoverPageMediaPlayer.Size = New System.Drawing.Size(0, 0)
        Me.CoverPageMediaPlayer.TabIndex = 6
        Me.CoverPageMediaPlayer.Visible = False
        '
        'picpanel1
        '
        Me.picpanel1.Controls.Add(Me.Panel8)
        Me.picpanel1.Controls.Add(Me.Panel7)
        Me.picpanel1.Controls.Add(Me.Panel6)
        Me.picpanel1.Controls.Add(Me.Panel5)
        Me.picpanel1.Controls.Add(Me.PictureBox1)
        Me.picpanel1.Location = New System.Drawing.Point(8, 6)
        Me.picpanel1.Name = "picpanel1"
        Me.picpanel1.Size = New System.Drawing.Size(23, 29)
        Me.picpanel1.TabIndex = 7
        Me.picpanel1.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DimGray
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(21, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 29)
        Me.Panel5.TabIndex = 8
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DimGray
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 27)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(21, 2)
        Me.Panel6.TabIndex = 9
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.DimGray
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(2, 27)
        Me.Panel7.TabIndex = 10
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DimGray
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(2, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(19, 2)
        Me.Panel8.TabIndex = 11
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'picpanel2
        '
        Me.picpanel2.Controls.Add(Me.Panel13)
        Me.picpanel2.Controls.Add(Me.Panel12)
        Me.picpanel2.Controls.Add(Me.Panel11)
        Me.picpanel2.Controls.Add(Me.Panel10)
        Me.picpanel2.Controls.Add(Me.PictureBox2)
        Me.picpanel2.Location = New System.Drawing.Point(54, 6)
        Me.picpanel2.Name = "picpanel2"
        Me.picpanel2.Size = New System.Drawing.Size(23, 29)
        Me.picpanel2.TabIndex = 13
        Me.picpanel2.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DimGray
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(21, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(2, 29)
        Me.Panel10.TabIndex = 14
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DimGray
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 27)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(21, 2)
        Me.Panel11.TabIndex = 15
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DimGray
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(2, 27)
        Me.Panel12.TabIndex = 16
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.DimGray
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(2, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(19, 2)
        Me.Panel13.TabIndex = 17
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'picpanel3
        '
        Me.picpanel3.Controls.Add(Me.Panel17)
        Me.picpanel3.Controls.Add(Me.Panel16)
        Me.picpanel3.Controls.Add(Me.Panel15)
        Me.picpanel3.Controls.Add(Me.Panel14)
        Me.picpanel3.Controls.Add(Me.PictureBox3)
        Me.picpanel3.Location = New System.Drawing.Point(100, 6)
        Me.picpanel3.Name = "picpanel3"
        Me.picpanel3.Size = New System.Drawing.Size(23, 29)
        Me.picpanel3.TabIndex = 19
        Me.picpanel3.Visible = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DimGray
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel14.Location = New System.Drawing.Point(21, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(2, 29)
        Me.Panel14.TabIndex = 20
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.DimGray
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(0, 27)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(21, 2)
        Me.Panel15.TabIndex = 21
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.DimGray
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(2, 27)
        Me.Panel16.TabIndex = 22
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.DimGray
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(2, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(19, 2)
        Me.Panel17.TabIndex = 23
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'picpanel4
        '
        Me.picpanel4.Controls.Add(Me.Panel22)
        Me.picpanel4.Controls.Add(Me.Panel21)
        Me.picpanel4.Controls.Add(Me.Panel20)
        Me.picpanel4.Controls.Add(Me.Panel19)
        Me.picpanel4.Controls.Add(Me.PictureBox4)
        Me.picpanel4.Location = New System.Drawing.Point(146, 6)
        Me.picpanel4.Name = "picpanel4"
        Me.picpanel4.Size = New System.Drawing.Size(23, 29)
        Me.picpanel4.TabIndex = 25
        Me.picpanel4.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.DimGray
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel19.Location = New System.Drawing.Point(21, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(2, 29)
        Me.Panel19.TabIndex = 26
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.DimGray
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel20.Location = New System.Drawing.Point(0, 27)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(21, 2)
        Me.Panel20.TabIndex = 27
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.DimGray
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(2, 27)
        Me.Panel21.TabIndex = 28
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.DimGray
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(2, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(19, 2)
        Me.Panel22.TabIndex = 29
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 30
        Me.PictureBox4.TabStop = False
        '
        'picpanel5
        '
        Me.picpanel5.Controls.Add(Me.Panel27)
        Me.picpanel5.Controls.Add(Me.Panel26)
        Me.picpanel5.Controls.Add(Me.Panel25)
        Me.picpanel5.Controls.Add(Me.Panel24)
        Me.picpanel5.Controls.Add(Me.PictureBox5)
        Me.picpanel5.Location = New System.Drawing.Point(192, 6)
        Me.picpanel5.Name = "picpanel5"
        Me.picpanel5.Size = New System.Drawing.Size(23, 29)
        Me.picpanel5.TabIndex = 31
        Me.picpanel5.Visible = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.DimGray
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel24.Location = New System.Drawing.Point(21, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(2, 29)
        Me.Panel24.TabIndex = 32
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.DimGray
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel25.Location = New System.Drawing.Point(0, 27)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(21, 2)
        Me.Panel25.TabIndex = 33
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.DimGray
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(2, 27)
        Me.Panel26.TabIndex = 34
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.DimGray
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(2, 0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(19, 2)
        Me.Panel27.TabIndex = 35
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 36
        Me.PictureBox5.TabStop = False
        '
        'picpanel6
        '
        Me.picpanel6.Controls.Add(Me.Panel32)
        Me.picpanel6.Controls.Add(Me.Panel31)
        Me.picpanel6.Controls.Add(Me.Panel30)
        Me.picpanel6.Controls.Add(Me.Panel29)
        Me.picpanel6.Controls.Add(Me.PictureBox6)
        Me.picpanel6.Location = New System.Drawing.Point(8, 45)
        Me.picpanel6.Name = "picpanel6"
        Me.picpanel6.Size = New System.Drawing.Size(23, 29)
        Me.picpanel6.TabIndex = 37
        Me.picpanel6.Visible = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.DimGray
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel29.Location = New System.Drawing.Point(21, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(2, 29)
        Me.Panel29.TabIndex = 38
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.DimGray
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel30.Location = New System.Drawing.Point(0, 27)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(21, 2)
        Me.Panel30.TabIndex = 39
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.DimGray
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel31.Location = New System.Drawing.Point(0, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(2, 27)
        Me.Panel31.TabIndex = 40
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.DimGray
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(2, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(19, 2)
        Me.Panel32.TabIndex = 41
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 42
        Me.PictureBox6.TabStop = False
        '
        'picpanel7
        '
        Me.picpanel7.Controls.Add(Me.Panel37)
        Me.picpanel7.Controls.Add(Me.Panel36)
        Me.picpanel7.Controls.Add(Me.Panel35)
        Me.picpanel7.Controls.Add(Me.Panel34)
        Me.picpanel7.Controls.Add(Me.PictureBox7)
        Me.picpanel7.Location = New System.Drawing.Point(54, 45)
        Me.picpanel7.Name = "picpanel7"
        Me.picpanel7.Size = New System.Drawing.Size(23, 29)
        Me.picpanel7.TabIndex = 43
        Me.picpanel7.Visible = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.DimGray
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel34.Location = New System.Drawing.Point(21, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(2, 29)
        Me.Panel34.TabIndex = 44
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.DimGray
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel35.Location = New System.Drawing.Point(0, 27)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(21, 2)
        Me.Panel35.TabIndex = 45
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.DimGray
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(2, 27)
        Me.Panel36.TabIndex = 46
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.DimGray
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(2, 0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(19, 2)
        Me.Panel37.TabIndex = 47
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 48
        Me.PictureBox7.TabStop = False
        '
        'picpanel8
        '
        Me.picpanel8.Controls.Add(Me.Panel42)
        Me.picpanel8.Controls.Add(Me.Panel41)
        Me.picpanel8.Controls.Add(Me.Panel40)
        Me.picpanel8.Controls.Add(Me.Panel39)
        Me.picpanel8.Controls.Add(Me.PictureBox8)
        Me.picpanel8.Location = New System.Drawing.Point(100, 45)
        Me.picpanel8.Name = "picpanel8"
        Me.picpanel8.Size = New System.Drawing.Size(23, 29)
        Me.picpanel8.TabIndex = 49
        Me.picpanel8.Visible = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.DimGray
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel39.Location = New System.Drawing.Point(21, 0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(2, 29)
        Me.Panel39.TabIndex = 50
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.DimGray
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel40.Location = New System.Drawing.Point(0, 27)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(21, 2)
        Me.Panel40.TabIndex = 51
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.DimGray
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(2, 27)
        Me.Panel41.TabIndex = 52
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.DimGray
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel42.Location = New System.Drawing.Point(2, 0)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(19, 2)
        Me.Panel42.TabIndex = 53
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 54
        Me.PictureBox8.TabStop = False
        '
        'picpanel9
        '
        Me.picpanel9.Controls.Add(Me.Panel56)
        Me.picpanel9.Controls.Add(Me.Panel55)
        Me.picpanel9.Controls.Add(Me.Panel54)
        Me.picpanel9.Controls.Add(Me.Panel53)
        Me.picpanel9.Controls.Add(Me.PictureBox9)
        Me.picpanel9.Location = New System.Drawing.Point(146, 45)
        Me.picpanel9.Name = "picpanel9"
        Me.picpanel9.Size = New System.Drawing.Size(23, 29)
        Me.picpanel9.TabIndex = 55
        Me.picpanel9.Visible = False
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.DimGray
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel53.Location = New System.Drawing.Point(21, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(2, 29)
        Me.Panel53.TabIndex = 56
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.DimGray
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel54.Location = New System.Drawing.Point(0, 27)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(21, 2)
        Me.Panel54.TabIndex = 57
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.DimGray
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel55.Location = New System.Drawing.Point(0, 0)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(2, 27)
        Me.Panel55.TabIndex = 58
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.DimGray
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel56.Location = New System.Drawing.Point(2, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(19, 2)
        Me.Panel56.TabIndex = 59
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 60
        Me.PictureBox9.TabStop = False
        '
        'picpanel10
        '
        Me.picpanel10.Controls.Add(Me.Panel51)
        Me.picpanel10.Controls.Add(Me.Panel50)
        Me.picpanel10.Controls.Add(Me.Panel49)
        Me.picpanel10.Controls.Add(Me.Panel48)
        Me.picpanel10.Controls.Add(Me.PictureBox10)
        Me.picpanel10.Location = New System.Drawing.Point(192, 45)
        Me.picpanel10.Name = "picpanel10"
        Me.picpanel10.Size = New System.Drawing.Size(23, 29)
        Me.picpanel10.TabIndex = 61
        Me.picpanel10.Visible = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.DimGray
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel48.Location = New System.Drawing.Point(21, 0)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(2, 29)
        Me.Panel48.TabIndex = 62
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.DimGray
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel49.Location = New System.Drawing.Point(0, 27)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(21, 2)
        Me.Panel49.TabIndex = 63
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.DimGray
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(2, 27)
        Me.Panel50.TabIndex = 64
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.DimGray
        Me.Panel51.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel51.Location = New System.Drawing.Point(2, 0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(19, 2)
        Me.Panel51.TabIndex = 65
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 66
        Me.PictureBox10.TabStop = False
        '
        'picpanel11
        '
        Me.picpanel11.Controls.Add(Me.Panel46)
        Me.picpanel11.Controls.Add(Me.Panel45)
        Me.picpanel11.Controls.Add(Me.Panel44)
        Me.picpanel11.Controls.Add(Me.Panel43)
        Me.picpanel11.Controls.Add(Me.PictureBox11)
        Me.picpanel11.Location = New System.Drawing.Point(8, 84)
        Me.picpanel11.Name = "picpanel11"
        Me.picpanel11.Size = New System.Drawing.Size(23, 29)
        Me.picpanel11.TabIndex = 67
        Me.picpanel11.Visible = False
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.DimGray
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel43.Location = New System.Drawing.Point(21, 0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(2, 29)
        Me.Panel43.TabIndex = 68
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.DimGray
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel44.Location = New System.Drawing.Point(0, 27)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(21, 2)
        Me.Panel44.TabIndex = 69
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.DimGray
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel45.Location = New System.Drawing.Point(0, 0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(2, 27)
        Me.Panel45.TabIndex = 70
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.DimGray
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.Location = New System.Drawing.Point(2, 0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(19, 2)
        Me.Panel46.TabIndex = 71
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 72
        Me.PictureBox11.TabStop = False
        '
        'picpanel12
        '
        Me.picpanel12.Controls.Add(Me.Panel33)
        Me.picpanel12.Controls.Add(Me.Panel28)
        Me.picpanel12.Controls.Add(Me.Panel23)
        Me.picpanel12.Controls.Add(Me.Panel18)
        Me.picpanel12.Controls.Add(Me.PictureBox12)
        Me.picpanel12.Location = New System.Drawing.Point(54, 84)
        Me.picpanel12.Name = "picpanel12"
        Me.picpanel12.Size = New System.Drawing.Size(23, 29)
        Me.picpanel12.TabIndex = 73
        Me.picpanel12.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.DimGray
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel18.Location = New System.Drawing.Point(21, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(2, 29)
        Me.Panel18.TabIndex = 74
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.DimGray
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel23.Location = New System.Drawing.Point(0, 27)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(21, 2)
        Me.Panel23.TabIndex = 75
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.DimGray
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel28.Location = New System.Drawing.Point(0, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(2, 27)
        Me.Panel28.TabIndex = 76
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.DimGray
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(2, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(19, 2)
        Me.Panel33.TabIndex = 77
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 78
        Me.PictureBox12.TabStop = False
        '
        'picpanel13
        '
        Me.picpanel13.Controls.Add(Me.Panel211)
        Me.picpanel13.Controls.Add(Me.Panel210)
        Me.picpanel13.Controls.Add(Me.Panel209)
        Me.picpanel13.Controls.Add(Me.Panel208)
        Me.picpanel13.Controls.Add(Me.PictureBox13)
        Me.picpanel13.Location = New System.Drawing.Point(100, 84)
        Me.picpanel13.Name = "picpanel13"
        Me.picpanel13.Size = New System.Drawing.Size(23, 29)
        Me.picpanel13.TabIndex = 79
        Me.picpanel13.Visible = False
        '
        'Panel208
        '
        Me.Panel208.BackColor = System.Drawing.Color.DimGray
        Me.Panel208.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel208.Location = New System.Drawing.Point(21, 0)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(2, 29)
        Me.Panel208.TabIndex = 80
        '
        'Panel209
        '
        Me.Panel209.BackColor = System.Drawing.Color.DimGray
        Me.Panel209.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel209.Location = New System.Drawing.Point(0, 27)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(21, 2)
        Me.Panel209.TabIndex = 81
        '
        'Panel210
        '
        Me.Panel210.BackColor = System.Drawing.Color.DimGray
        Me.Panel210.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel210.Location = New System.Drawing.Point(0, 0)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(2, 27)
        Me.Panel210.TabIndex = 82
        '
        'Panel211
        '
        Me.Panel211.BackColor = System.Drawing.Color.DimGray
        Me.Panel211.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel211.Location = New System.Drawing.Point(2, 0)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(19, 2)
        Me.Panel211.TabIndex = 83
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox13.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 84
        Me.PictureBox13.TabStop = False
        '
        'picpanel14
        '
        Me.picpanel14.Controls.Add(Me.Panel76)
        Me.picpanel14.Controls.Add(Me.Panel75)
        Me.picpanel14.Controls.Add(Me.Panel74)
        Me.picpanel14.Controls.Add(Me.Panel73)
        Me.picpanel14.Controls.Add(Me.PictureBox14)
        Me.picpanel14.Location = New System.Drawing.Point(146, 84)
        Me.picpanel14.Name = "picpanel14"
        Me.picpanel14.Size = New System.Drawing.Size(23, 29)
        Me.picpanel14.TabIndex = 85
        Me.picpanel14.Visible = False
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.DimGray
        Me.Panel73.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel73.Location = New System.Drawing.Point(21, 0)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(2, 29)
        Me.Panel73.TabIndex = 86
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.DimGray
        Me.Panel74.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel74.Location = New System.Drawing.Point(0, 27)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(21, 2)
        Me.Panel74.TabIndex = 87
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.DimGray
        Me.Panel75.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel75.Location = New System.Drawing.Point(0, 0)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(2, 27)
        Me.Panel75.TabIndex = 88
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.DimGray
        Me.Panel76.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel76.Location = New System.Drawing.Point(2, 0)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(19, 2)
        Me.Panel76.TabIndex = 89
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox14.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 90
        Me.PictureBox14.TabStop = False
        '
        'picpanel15
        '
        Me.picpanel15.Controls.Add(Me.Panel71)
        Me.picpanel15.Controls.Add(Me.Panel70)
        Me.picpanel15.Controls.Add(Me.Panel69)
        Me.picpanel15.Controls.Add(Me.Panel68)
        Me.picpanel15.Controls.Add(Me.PictureBox15)
        Me.picpanel15.Location = New System.Drawing.Point(192, 84)
        Me.picpanel15.Name = "picpanel15"
        Me.picpanel15.Size = New System.Drawing.Size(23, 29)
        Me.picpanel15.TabIndex = 91
        Me.picpanel15.Visible = False
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.DimGray
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel68.Location = New System.Drawing.Point(21, 0)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(2, 29)
        Me.Panel68.TabIndex = 92
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.DimGray
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel69.Location = New System.Drawing.Point(0, 27)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(21, 2)
        Me.Panel69.TabIndex = 93
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.DimGray
        Me.Panel70.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel70.Location = New System.Drawing.Point(0, 0)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(2, 27)
        Me.Panel70.TabIndex = 94
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.DimGray
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel71.Location = New System.Drawing.Point(2, 0)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(19, 2)
        Me.Panel71.TabIndex = 95
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox15.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 96
        Me.PictureBox15.TabStop = False
        '
        'picpanel16
        '
        Me.picpanel16.Controls.Add(Me.Panel66)
        Me.picpanel16.Controls.Add(Me.Panel65)
        Me.picpanel16.Controls.Add(Me.Panel64)
        Me.picpanel16.Controls.Add(Me.Panel63)
        Me.picpanel16.Controls.Add(Me.PictureBox16)
        Me.picpanel16.Location = New System.Drawing.Point(8, 123)
        Me.picpanel16.Name = "picpanel16"
        Me.picpanel16.Size = New System.Drawing.Size(23, 29)
        Me.picpanel16.TabIndex = 97
        Me.picpanel16.Visible = False
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.DimGray
        Me.Panel63.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel63.Location = New System.Drawing.Point(21, 0)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(2, 29)
        Me.Panel63.TabIndex = 98
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.DimGray
        Me.Panel64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel64.Location = New System.Drawing.Point(0, 27)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(21, 2)
        Me.Panel64.TabIndex = 99
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.DimGray
        Me.Panel65.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel65.Location = New System.Drawing.Point(0, 0)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(2, 27)
        Me.Panel65.TabIndex = 100
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.DimGray
        Me.Panel66.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel66.Location = New System.Drawing.Point(2, 0)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(19, 2)
        Me.Panel66.TabIndex = 101
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox16.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 102
        Me.PictureBox16.TabStop = False
        '
        'picpanel17
        '
        Me.picpanel17.Controls.Add(Me.Panel61)
        Me.picpanel17.Controls.Add(Me.Panel60)
        Me.picpanel17.Controls.Add(Me.Panel59)
        Me.picpanel17.Controls.Add(Me.Panel58)
        Me.picpanel17.Controls.Add(Me.PictureBox17)
        Me.picpanel17.Location = New System.Drawing.Point(54, 123)
        Me.picpanel17.Name = "picpanel17"
        Me.picpanel17.Size = New System.Drawing.Size(23, 29)
        Me.picpanel17.TabIndex = 103
        Me.picpanel17.Visible = False
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.DimGray
        Me.Panel58.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel58.Location = New System.Drawing.Point(21, 0)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(2, 29)
        Me.Panel58.TabIndex = 104
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.DimGray
        Me.Panel59.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel59.Location = New System.Drawing.Point(0, 27)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(21, 2)
        Me.Panel59.TabIndex = 105
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.DimGray
        Me.Panel60.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel60.Location = New System.Drawing.Point(0, 0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(2, 27)
        Me.Panel60.TabIndex = 106
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.DimGray
        Me.Panel61.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel61.Location = New System.Drawing.Point(2, 0)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(19, 2)
        Me.Panel61.TabIndex = 107
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 108
        Me.PictureBox17.TabStop = False
        '
        'picpanel18
        '
        Me.picpanel18.Controls.Add(Me.Panel206)
        Me.picpanel18.Controls.Add(Me.Panel205)
        Me.picpanel18.Controls.Add(Me.Panel204)
        Me.picpanel18.Controls.Add(Me.Panel203)
        Me.picpanel18.Controls.Add(Me.PictureBox18)
        Me.picpanel18.Location = New System.Drawing.Point(100, 123)
        Me.picpanel18.Name = "picpanel18"
        Me.picpanel18.Size = New System.Drawing.Size(23, 29)
        Me.picpanel18.TabIndex = 109
        Me.picpanel18.Visible = False
        '
        'Panel203
        '
        Me.Panel203.BackColor = System.Drawing.Color.DimGray
        Me.Panel203.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel203.Location = New System.Drawing.Point(21, 0)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(2, 29)
        Me.Panel203.TabIndex = 110
        '
        'Panel204
        '
        Me.Panel204.BackColor = System.Drawing.Color.DimGray
        Me.Panel204.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel204.Location = New System.Drawing.Point(0, 27)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(21, 2)
        Me.Panel204.TabIndex = 111
        '
        'Panel205
        '
        Me.Panel205.BackColor = System.Drawing.Color.DimGray
        Me.Panel205.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel205.Location = New System.Drawing.Point(0, 0)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(2, 27)
        Me.Panel205.TabIndex = 112
        '
        'Panel206
        '
        Me.Panel206.BackColor = System.Drawing.Color.DimGray
        Me.Panel206.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel206.Location = New System.Drawing.Point(2, 0)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(19, 2)
        Me.Panel206.TabIndex = 113
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 114
        Me.PictureBox18.TabStop = False
        '
        'picpanel19
        '
        Me.picpanel19.Controls.Add(Me.Panel116)
        Me.picpanel19.Controls.Add(Me.Panel115)
        Me.picpanel19.Controls.Add(Me.Panel114)
        Me.picpanel19.Controls.Add(Me.Panel113)
        Me.picpanel19.Controls.Add(Me.PictureBox19)
        Me.picpanel19.Location = New System.Drawing.Point(146, 123)
        Me.picpanel19.Name = "picpanel19"
        Me.picpanel19.Size = New System.Drawing.Size(23, 29)
        Me.picpanel19.TabIndex = 115
        Me.picpanel19.Visible = False
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.DimGray
        Me.Panel113.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel113.Location = New System.Drawing.Point(21, 0)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(2, 29)
        Me.Panel113.TabIndex = 116
        '
        'Panel114
        '
        Me.Panel114.BackColor = System.Drawing.Color.DimGray
        Me.Panel114.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel114.Location = New System.Drawing.Point(0, 27)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(21, 2)
        Me.Panel114.TabIndex = 117
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.DimGray
        Me.Panel115.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel115.Location = New System.Drawing.Point(0, 0)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(2, 27)
        Me.Panel115.TabIndex = 118
        '
        'Panel116
        '
        Me.Panel116.BackColor = System.Drawing.Color.DimGray
        Me.Panel116.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel116.Location = New System.Drawing.Point(2, 0)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(19, 2)
        Me.Panel116.TabIndex = 119
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox19.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 120
        Me.PictureBox19.TabStop = False
        '
        'picpanel20
        '
        Me.picpanel20.Controls.Add(Me.Panel111)
        Me.picpanel20.Controls.Add(Me.Panel110)
        Me.picpanel20.Controls.Add(Me.Panel109)
        Me.picpanel20.Controls.Add(Me.Panel108)
        Me.picpanel20.Controls.Add(Me.PictureBox20)
        Me.picpanel20.Location = New System.Drawing.Point(192, 123)
        Me.picpanel20.Name = "picpanel20"
        Me.picpanel20.Size = New System.Drawing.Size(23, 29)
        Me.picpanel20.TabIndex = 121
        Me.picpanel20.Visible = False
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.DimGray
        Me.Panel108.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel108.Location = New System.Drawing.Point(21, 0)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(2, 29)
        Me.Panel108.TabIndex = 122
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.DimGray
        Me.Panel109.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel109.Location = New System.Drawing.Point(0, 27)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(21, 2)
        Me.Panel109.TabIndex = 123
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.DimGray
        Me.Panel110.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel110.Location = New System.Drawing.Point(0, 0)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(2, 27)
        Me.Panel110.TabIndex = 124
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.DimGray
        Me.Panel111.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel111.Location = New System.Drawing.Point(2, 0)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(19, 2)
        Me.Panel111.TabIndex = 125
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox20.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 126
        Me.PictureBox20.TabStop = False
        '
        'picpanel21
        '
        Me.picpanel21.Controls.Add(Me.Panel106)
        Me.picpanel21.Controls.Add(Me.Panel105)
        Me.picpanel21.Controls.Add(Me.Panel104)
        Me.picpanel21.Controls.Add(Me.Panel103)
        Me.picpanel21.Controls.Add(Me.PictureBox21)
        Me.picpanel21.Location = New System.Drawing.Point(8, 162)
        Me.picpanel21.Name = "picpanel21"
        Me.picpanel21.Size = New System.Drawing.Size(23, 29)
        Me.picpanel21.TabIndex = 127
        Me.picpanel21.Visible = False
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.DimGray
        Me.Panel103.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel103.Location = New System.Drawing.Point(21, 0)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(2, 29)
        Me.Panel103.TabIndex = 128
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.DimGray
        Me.Panel104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel104.Location = New System.Drawing.Point(0, 27)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(21, 2)
        Me.Panel104.TabIndex = 129
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.DimGray
        Me.Panel105.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel105.Location = New System.Drawing.Point(0, 0)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(2, 27)
        Me.Panel105.TabIndex = 130
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.DimGray
        Me.Panel106.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel106.Location = New System.Drawing.Point(2, 0)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(19, 2)
        Me.Panel106.TabIndex = 131
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox21.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 132
        Me.PictureBox21.TabStop = False
        '
        'picpanel22
        '
        Me.picpanel22.Controls.Add(Me.Panel101)
        Me.picpanel22.Controls.Add(Me.Panel100)
        Me.picpanel22.Controls.Add(Me.Panel99)
        Me.picpanel22.Controls.Add(Me.Panel98)
        Me.picpanel22.Controls.Add(Me.PictureBox22)
        Me.picpanel22.Location = New System.Drawing.Point(54, 162)
        Me.picpanel22.Name = "picpanel22"
        Me.picpanel22.Size = New System.Drawing.Size(23, 29)
        Me.picpanel22.TabIndex = 133
        Me.picpanel22.Visible = False
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.DimGray
        Me.Panel98.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel98.Location = New System.Drawing.Point(21, 0)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(2, 29)
        Me.Panel98.TabIndex = 134
        '
        'Panel99
        '
        Me.Panel99.BackColor = System.Drawing.Color.DimGray
        Me.Panel99.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel99.Location = New System.Drawing.Point(0, 27)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(21, 2)
        Me.Panel99.TabIndex = 135
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.DimGray
        Me.Panel100.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel100.Location = New System.Drawing.Point(0, 0)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(2, 27)
        Me.Panel100.TabIndex = 136
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.DimGray
        Me.Panel101.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel101.Location = New System.Drawing.Point(2, 0)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(19, 2)
        Me.Panel101.TabIndex = 137
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox22.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 138
        Me.PictureBox22.TabStop = False
        '
        'picpanel23
        '
        Me.picpanel23.Controls.Add(Me.Panel96)
        Me.picpanel23.Controls.Add(Me.Panel95)
        Me.picpanel23.Controls.Add(Me.Panel94)
        Me.picpanel23.Controls.Add(Me.Panel93)
        Me.picpanel23.Controls.Add(Me.PictureBox23)
        Me.picpanel23.Location = New System.Drawing.Point(100, 162)
        Me.picpanel23.Name = "picpanel23"
        Me.picpanel23.Size = New System.Drawing.Size(23, 29)
        Me.picpanel23.TabIndex = 139
        Me.picpanel23.Visible = False
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.DimGray
        Me.Panel93.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel93.Location = New System.Drawing.Point(21, 0)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(2, 29)
        Me.Panel93.TabIndex = 140
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.DimGray
        Me.Panel94.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel94.Location = New System.Drawing.Point(0, 27)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(21, 2)
        Me.Panel94.TabIndex = 141
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.DimGray
        Me.Panel95.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel95.Location = New System.Drawing.Point(0, 0)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(2, 27)
        Me.Panel95.TabIndex = 142
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.DimGray
        Me.Panel96.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel96.Location = New System.Drawing.Point(2, 0)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(19, 2)
        Me.Panel96.TabIndex = 143
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox23.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 144
        Me.PictureBox23.TabStop = False
        '
        'picpanel24
        '
        Me.picpanel24.Controls.Add(Me.Panel91)
        Me.picpanel24.Controls.Add(Me.Panel90)
        Me.picpanel24.Controls.Add(Me.Panel89)
        Me.picpanel24.Controls.Add(Me.Panel88)
        Me.picpanel24.Controls.Add(Me.PictureBox24)
        Me.picpanel24.Location = New System.Drawing.Point(146, 162)
        Me.picpanel24.Name = "picpanel24"
        Me.picpanel24.Size = New System.Drawing.Size(23, 29)
        Me.picpanel24.TabIndex = 145
        Me.picpanel24.Visible = False
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.DimGray
        Me.Panel88.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel88.Location = New System.Drawing.Point(21, 0)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(2, 29)
        Me.Panel88.TabIndex = 146
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.DimGray
        Me.Panel89.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel89.Location = New System.Drawing.Point(0, 27)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(21, 2)
        Me.Panel89.TabIndex = 147
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.DimGray
        Me.Panel90.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel90.Location = New System.Drawing.Point(0, 0)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(2, 27)
        Me.Panel90.TabIndex = 148
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.DimGray
        Me.Panel91.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel91.Location = New System.Drawing.Point(2, 0)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(19, 2)
        Me.Panel91.TabIndex = 149
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox24.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 150
        Me.PictureBox24.TabStop = False
        '
        'picpanel25
        '
        Me.picpanel25.Controls.Add(Me.Panel86)
        Me.picpanel25.Controls.Add(Me.Panel85)
        Me.picpanel25.Controls.Add(Me.Panel84)
        Me.picpanel25.Controls.Add(Me.Panel83)
        Me.picpanel25.Controls.Add(Me.PictureBox25)
        Me.picpanel25.Location = New System.Drawing.Point(192, 162)
        Me.picpanel25.Name = "picpanel25"
        Me.picpanel25.Size = New System.Drawing.Size(23, 29)
        Me.picpanel25.TabIndex = 151
        Me.picpanel25.Visible = False
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.DimGray
        Me.Panel83.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel83.Location = New System.Drawing.Point(21, 0)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(2, 29)
        Me.Panel83.TabIndex = 152
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.DimGray
        Me.Panel84.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel84.Location = New System.Drawing.Point(0, 27)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(21, 2)
        Me.Panel84.TabIndex = 153
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.DimGray
        Me.Panel85.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel85.Location = New System.Drawing.Point(0, 0)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(2, 27)
        Me.Panel85.TabIndex = 154
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.DimGray
        Me.Panel86.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel86.Location = New System.Drawing.Point(2, 0)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(19, 2)
        Me.Panel86.TabIndex = 155
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox25.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 156
        Me.PictureBox25.TabStop = False
        '
        'picpanel26
        '
        Me.picpanel26.Controls.Add(Me.Panel81)
        Me.picpanel26.Controls.Add(Me.Panel80)
        Me.picpanel26.Controls.Add(Me.Panel79)
        Me.picpanel26.Controls.Add(Me.Panel78)
        Me.picpanel26.Controls.Add(Me.PictureBox26)
        Me.picpanel26.Location = New System.Drawing.Point(8, 201)
        Me.picpanel26.Name = "picpanel26"
        Me.picpanel26.Size = New System.Drawing.Size(23, 29)
        Me.picpanel26.TabIndex = 157
        Me.picpanel26.Visible = False
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.DimGray
        Me.Panel78.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel78.Location = New System.Drawing.Point(21, 0)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(2, 29)
        Me.Panel78.TabIndex = 158
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.DimGray
        Me.Panel79.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel79.Location = New System.Drawing.Point(0, 27)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(21, 2)
        Me.Panel79.TabIndex = 159
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.DimGray
        Me.Panel80.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel80.Location = New System.Drawing.Point(0, 0)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(2, 27)
        Me.Panel80.TabIndex = 160
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.DimGray
        Me.Panel81.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel81.Location = New System.Drawing.Point(2, 0)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(19, 2)
        Me.Panel81.TabIndex = 161
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox26.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 162
        Me.PictureBox26.TabStop = False
        '
        'picpanel27
        '
        Me.picpanel27.Controls.Add(Me.Panel156)
        Me.picpanel27.Controls.Add(Me.Panel155)
        Me.picpanel27.Controls.Add(Me.Panel154)
        Me.picpanel27.Controls.Add(Me.Panel153)
        Me.picpanel27.Controls.Add(Me.PictureBox27)
        Me.picpanel27.Location = New System.Drawing.Point(54, 201)
        Me.picpanel27.Name = "picpanel27"
        Me.picpanel27.Size = New System.Drawing.Size(23, 29)
        Me.picpanel27.TabIndex = 163
        Me.picpanel27.Visible = False
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.DimGray
        Me.Panel153.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel153.Location = New System.Drawing.Point(21, 0)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(2, 29)
        Me.Panel153.TabIndex = 164
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.DimGray
        Me.Panel154.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel154.Location = New System.Drawing.Point(0, 27)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(21, 2)
        Me.Panel154.TabIndex = 165
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.DimGray
        Me.Panel155.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel155.Location = New System.Drawing.Point(0, 0)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(2, 27)
        Me.Panel155.TabIndex = 166
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.DimGray
        Me.Panel156.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel156.Location = New System.Drawing.Point(2, 0)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(19, 2)
        Me.Panel156.TabIndex = 167
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox27.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 168
        Me.PictureBox27.TabStop = False
        '
        'picpanel28
        '
        Me.picpanel28.Controls.Add(Me.Panel151)
        Me.picpanel28.Controls.Add(Me.Panel150)
        Me.picpanel28.Controls.Add(Me.Panel149)
        Me.picpanel28.Controls.Add(Me.Panel148)
        Me.picpanel28.Controls.Add(Me.PictureBox28)
        Me.picpanel28.Location = New System.Drawing.Point(100, 201)
        Me.picpanel28.Name = "picpanel28"
        Me.picpanel28.Size = New System.Drawing.Size(23, 29)
        Me.picpanel28.TabIndex = 169
        Me.picpanel28.Visible = False
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.DimGray
        Me.Panel148.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel148.Location = New System.Drawing.Point(21, 0)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(2, 29)
        Me.Panel148.TabIndex = 170
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.DimGray
        Me.Panel149.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel149.Location = New System.Drawing.Point(0, 27)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(21, 2)
        Me.Panel149.TabIndex = 171
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.DimGray
        Me.Panel150.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel150.Location = New System.Drawing.Point(0, 0)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(2, 27)
        Me.Panel150.TabIndex = 172
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.DimGray
        Me.Panel151.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel151.Location = New System.Drawing.Point(2, 0)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(19, 2)
        Me.Panel151.TabIndex = 173
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox28.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 174
        Me.PictureBox28.TabStop = False
        '
        'picpanel29
        '
        Me.picpanel29.Controls.Add(Me.Panel146)
        Me.picpanel29.Controls.Add(Me.Panel145)
        Me.picpanel29.Controls.Add(Me.Panel144)
        Me.picpanel29.Controls.Add(Me.Panel143)
        Me.picpanel29.Controls.Add(Me.PictureBox29)
        Me.picpanel29.Location = New System.Drawing.Point(146, 201)
        Me.picpanel29.Name = "picpanel29"
        Me.picpanel29.Size = New System.Drawing.Size(23, 29)
        Me.picpanel29.TabIndex = 175
        Me.picpanel29.Visible = False
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.DimGray
        Me.Panel143.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel143.Location = New System.Drawing.Point(21, 0)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(2, 29)
        Me.Panel143.TabIndex = 176
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.DimGray
        Me.Panel144.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel144.Location = New System.Drawing.Point(0, 27)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(21, 2)
        Me.Panel144.TabIndex = 177
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.DimGray
        Me.Panel145.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel145.Location = New System.Drawing.Point(0, 0)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(2, 27)
        Me.Panel145.TabIndex = 178
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.DimGray
        Me.Panel146.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel146.Location = New System.Drawing.Point(2, 0)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(19, 2)
        Me.Panel146.TabIndex = 179
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox29.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 180
        Me.PictureBox29.TabStop = False
        '
        'picpanel30
        '
        Me.picpanel30.Controls.Add(Me.Panel141)
        Me.picpanel30.Controls.Add(Me.Panel140)
        Me.picpanel30.Controls.Add(Me.Panel139)
        Me.picpanel30.Controls.Add(Me.Panel138)
        Me.picpanel30.Controls.Add(Me.PictureBox30)
        Me.picpanel30.Location = New System.Drawing.Point(192, 201)
        Me.picpanel30.Name = "picpanel30"
        Me.picpanel30.Size = New System.Drawing.Size(23, 29)
        Me.picpanel30.TabIndex = 181
        Me.picpanel30.Visible = False
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.DimGray
        Me.Panel138.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel138.Location = New System.Drawing.Point(21, 0)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(2, 29)
        Me.Panel138.TabIndex = 182
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.DimGray
        Me.Panel139.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel139.Location = New System.Drawing.Point(0, 27)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(21, 2)
        Me.Panel139.TabIndex = 183
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.DimGray
        Me.Panel140.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel140.Location = New System.Drawing.Point(0, 0)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(2, 27)
        Me.Panel140.TabIndex = 184
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.DimGray
        Me.Panel141.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel141.Location = New System.Drawing.Point(2, 0)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(19, 2)
        Me.Panel141.TabIndex = 185
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox30.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 186
        Me.PictureBox30.TabStop = False
        '
        'picpanel31
        '
        Me.picpanel31.Controls.Add(Me.Panel136)
        Me.picpanel31.Controls.Add(Me.Panel135)
        Me.picpanel31.Controls.Add(Me.Panel134)
        Me.picpanel31.Controls.Add(Me.Panel133)
        Me.picpanel31.Controls.Add(Me.PictureBox31)
        Me.picpanel31.Location = New System.Drawing.Point(8, 240)
        Me.picpanel31.Name = "picpanel31"
        Me.picpanel31.Size = New System.Drawing.Size(23, 29)
        Me.picpanel31.TabIndex = 187
        Me.picpanel31.Visible = False
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.DimGray
        Me.Panel133.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel133.Location = New System.Drawing.Point(21, 0)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(2, 29)
        Me.Panel133.TabIndex = 188
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.DimGray
        Me.Panel134.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel134.Location = New System.Drawing.Point(0, 27)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(21, 2)
        Me.Panel134.TabIndex = 189
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.DimGray
        Me.Panel135.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel135.Location = New System.Drawing.Point(0, 0)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(2, 27)
        Me.Panel135.TabIndex = 190
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.DimGray
        Me.Panel136.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel136.Location = New System.Drawing.Point(2, 0)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(19, 2)
        Me.Panel136.TabIndex = 191
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox31.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 192
        Me.PictureBox31.TabStop = False
        '
        'picpanel32
        '
        Me.picpanel32.Controls.Add(Me.Panel131)
        Me.picpanel32.Controls.Add(Me.Panel130)
        Me.picpanel32.Controls.Add(Me.Panel129)
        Me.picpanel32.Controls.Add(Me.Panel128)
        Me.picpanel32.Controls.Add(Me.PictureBox32)
        Me.picpanel32.Location = New System.Drawing.Point(54, 240)
        Me.picpanel32.Name = "picpanel32"
        Me.picpanel32.Size = New System.Drawing.Size(23, 29)
        Me.picpanel32.TabIndex = 193
        Me.picpanel32.Visible = False
        '
        'Panel128
        '
        Me.Panel128.BackColor = System.Drawing.Color.DimGray
        Me.Panel128.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel128.Location = New System.Drawing.Point(21, 0)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(2, 29)
        Me.Panel128.TabIndex = 194
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.DimGray
        Me.Panel129.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel129.Location = New System.Drawing.Point(0, 27)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(21, 2)
        Me.Panel129.TabIndex = 195
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.DimGray
        Me.Panel130.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel130.Location = New System.Drawing.Point(0, 0)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(2, 27)
        Me.Panel130.TabIndex = 196
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.DimGray
        Me.Panel131.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel131.Location = New System.Drawing.Point(2, 0)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(19, 2)
        Me.Panel131.TabIndex = 197
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox32.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 198
        Me.PictureBox32.TabStop = False
        '
        'picpanel33
        '
        Me.picpanel33.Controls.Add(Me.Panel126)
        Me.picpanel33.Controls.Add(Me.Panel125)
        Me.picpanel33.Controls.Add(Me.Panel124)
        Me.picpanel33.Controls.Add(Me.Panel123)
        Me.picpanel33.Controls.Add(Me.PictureBox33)
        Me.picpanel33.Location = New System.Drawing.Point(100, 240)
        Me.picpanel33.Name = "picpanel33"
        Me.picpanel33.Size = New System.Drawing.Size(23, 29)
        Me.picpanel33.TabIndex = 199
        Me.picpanel33.Visible = False
        '
        'Panel123
        '
        Me.Panel123.BackColor = System.Drawing.Color.DimGray
        Me.Panel123.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel123.Location = New System.Drawing.Point(21, 0)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(2, 29)
        Me.Panel123.TabIndex = 200
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.DimGray
        Me.Panel124.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel124.Location = New System.Drawing.Point(0, 27)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(21, 2)
        Me.Panel124.TabIndex = 201
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.DimGray
        Me.Panel125.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel125.Location = New System.Drawing.Point(0, 0)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(2, 27)
        Me.Panel125.TabIndex = 202
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.DimGray
        Me.Panel126.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel126.Location = New System.Drawing.Point(2, 0)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(19, 2)
        Me.Panel126.TabIndex = 203
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox33.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 204
        Me.PictureBox33.TabStop = False
        '
        'picpanel34
        '
        Me.picpanel34.Controls.Add(Me.Panel121)
        Me.picpanel34.Controls.Add(Me.Panel120)
        Me.picpanel34.Controls.Add(Me.Panel119)
        Me.picpanel34.Controls.Add(Me.Panel118)
        Me.picpanel34.Controls.Add(Me.PictureBox34)
        Me.picpanel34.Location = New System.Drawing.Point(146, 240)
        Me.picpanel34.Name = "picpanel34"
        Me.picpanel34.Size = New System.Drawing.Size(23, 29)
        Me.picpanel34.TabIndex = 205
        Me.picpanel34.Visible = False
        '
        'Panel118
        '
        Me.Panel118.BackColor = System.Drawing.Color.DimGray
        Me.Panel118.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel118.Location = New System.Drawing.Point(21, 0)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(2, 29)
        Me.Panel118.TabIndex = 206
        '
        'Panel119
        '
        Me.Panel119.BackColor = System.Drawing.Color.DimGray
        Me.Panel119.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel119.Location = New System.Drawing.Point(0, 27)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(21, 2)
        Me.Panel119.TabIndex = 207
        '
        'Panel120
        '
        Me.Panel120.BackColor = System.Drawing.Color.DimGray
        Me.Panel120.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel120.Location = New System.Drawing.Point(0, 0)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(2, 27)
        Me.Panel120.TabIndex = 208
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.Color.DimGray
        Me.Panel121.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel121.Location = New System.Drawing.Point(2, 0)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(19, 2)
        Me.Panel121.TabIndex = 209
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox34.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 210
        Me.PictureBox34.TabStop = False
        '
        'picpanel35
        '
        Me.picpanel35.Controls.Add(Me.Panel176)
        Me.picpanel35.Controls.Add(Me.Panel175)
        Me.picpanel35.Controls.Add(Me.Panel174)
        Me.picpanel35.Controls.Add(Me.Panel173)
        Me.picpanel35.Controls.Add(Me.PictureBox35)
        Me.picpanel35.Location = New System.Drawing.Point(192, 240)
        Me.picpanel35.Name = "picpanel35"
        Me.picpanel35.Size = New System.Drawing.Size(23, 29)
        Me.picpanel35.TabIndex = 211
        Me.picpanel35.Visible = False
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.DimGray
        Me.Panel173.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel173.Location = New System.Drawing.Point(21, 0)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(2, 29)
        Me.Panel173.TabIndex = 212
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.DimGray
        Me.Panel174.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel174.Location = New System.Drawing.Point(0, 27)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(21, 2)
        Me.Panel174.TabIndex = 213
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.Color.DimGray
        Me.Panel175.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel175.Location = New System.Drawing.Point(0, 0)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(2, 27)
        Me.Panel175.TabIndex = 214
        '
        'Panel176
        '
        Me.Panel176.BackColor = System.Drawing.Color.DimGray
        Me.Panel176.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel176.Location = New System.Drawing.Point(2, 0)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(19, 2)
        Me.Panel176.TabIndex = 215
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox35.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 216
        Me.PictureBox35.TabStop = False
        '
        'picpanel36
        '
        Me.picpanel36.Controls.Add(Me.Panel171)
        Me.picpanel36.Controls.Add(Me.Panel170)
        Me.picpanel36.Controls.Add(Me.Panel169)
        Me.picpanel36.Controls.Add(Me.Panel168)
        Me.picpanel36.Controls.Add(Me.PictureBox36)
        Me.picpanel36.Location = New System.Drawing.Point(8, 279)
        Me.picpanel36.Name = "picpanel36"
        Me.picpanel36.Size = New System.Drawing.Size(23, 29)
        Me.picpanel36.TabIndex = 217
        Me.picpanel36.Visible = False
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.DimGray
        Me.Panel168.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel168.Location = New System.Drawing.Point(21, 0)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(2, 29)
        Me.Panel168.TabIndex = 218
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.DimGray
        Me.Panel169.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel169.Location = New System.Drawing.Point(0, 27)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(21, 2)
        Me.Panel169.TabIndex = 219
        '
        'Panel170
        '
        Me.Panel170.BackColor = System.Drawing.Color.DimGray
        Me.Panel170.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel170.Location = New System.Drawing.Point(0, 0)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(2, 27)
        Me.Panel170.TabIndex = 220
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.DimGray
        Me.Panel171.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel171.Location = New System.Drawing.Point(2, 0)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(19, 2)
        Me.Panel171.TabIndex = 221
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox36.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 222
        Me.PictureBox36.TabStop = False
        '
        'picpanel37
        '
        Me.picpanel37.Controls.Add(Me.Panel166)
        Me.picpanel37.Controls.Add(Me.Panel165)
        Me.picpanel37.Controls.Add(Me.Panel164)
        Me.picpanel37.Controls.Add(Me.Panel163)
        Me.picpanel37.Controls.Add(Me.PictureBox37)
        Me.picpanel37.Location = New System.Drawing.Point(54, 279)
        Me.picpanel37.Name = "picpanel37"
        Me.picpanel37.Size = New System.Drawing.Size(23, 29)
        Me.picpanel37.TabIndex = 223
        Me.picpanel37.Visible = False
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.DimGray
        Me.Panel163.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel163.Location = New System.Drawing.Point(21, 0)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(2, 29)
        Me.Panel163.TabIndex = 224
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.DimGray
        Me.Panel164.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel164.Location = New System.Drawing.Point(0, 27)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(21, 2)
        Me.Panel164.TabIndex = 225
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.DimGray
        Me.Panel165.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel165.Location = New System.Drawing.Point(0, 0)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(2, 27)
        Me.Panel165.TabIndex = 226
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.DimGray
        Me.Panel166.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel166.Location = New System.Drawing.Point(2, 0)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(19, 2)
        Me.Panel166.TabIndex = 227
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox37.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 228
        Me.PictureBox37.TabStop = False
        '
        'picpanel38
        '
        Me.picpanel38.Controls.Add(Me.Panel161)
        Me.picpanel38.Controls.Add(Me.Panel160)
        Me.picpanel38.Controls.Add(Me.Panel159)
        Me.picpanel38.Controls.Add(Me.Panel158)
        Me.picpanel38.Controls.Add(Me.PictureBox38)
        Me.picpanel38.Location = New System.Drawing.Point(100, 279)
        Me.picpanel38.Name = "picpanel38"
        Me.picpanel38.Size = New System.Drawing.Size(23, 29)
        Me.picpanel38.TabIndex = 229
        Me.picpanel38.Visible = False
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.DimGray
        Me.Panel158.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel158.Location = New System.Drawing.Point(21, 0)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(2, 29)
        Me.Panel158.TabIndex = 230
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.DimGray
        Me.Panel159.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel159.Location = New System.Drawing.Point(0, 27)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(21, 2)
        Me.Panel159.TabIndex = 231
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.DimGray
        Me.Panel160.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel160.Location = New System.Drawing.Point(0, 0)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(2, 27)
        Me.Panel160.TabIndex = 232
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.DimGray
        Me.Panel161.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel161.Location = New System.Drawing.Point(2, 0)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(19, 2)
        Me.Panel161.TabIndex = 233
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox38.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 234
        Me.PictureBox38.TabStop = False
        '
        'picpanel39
        '
        Me.picpanel39.Controls.Add(Me.Panel246)
        Me.picpanel39.Controls.Add(Me.Panel245)
        Me.picpanel39.Controls.Add(Me.Panel244)
        Me.picpanel39.Controls.Add(Me.Panel243)
        Me.picpanel39.Controls.Add(Me.PictureBox39)
        Me.picpanel39.Location = New System.Drawing.Point(146, 279)
        Me.picpanel39.Name = "picpanel39"
        Me.picpanel39.Size = New System.Drawing.Size(23, 29)
        Me.picpanel39.TabIndex = 235
        Me.picpanel39.Visible = False
        '
        'Panel243
        '
        Me.Panel243.BackColor = System.Drawing.Color.DimGray
        Me.Panel243.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel243.Location = New System.Drawing.Point(21, 0)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(2, 29)
        Me.Panel243.TabIndex = 236
        '
        'Panel244
        '
        Me.Panel244.BackColor = System.Drawing.Color.DimGray
        Me.Panel244.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel244.Location = New System.Drawing.Point(0, 27)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(21, 2)
        Me.Panel244.TabIndex = 237
        '
        'Panel245
        '
        Me.Panel245.BackColor = System.Drawing.Color.DimGray
        Me.Panel245.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel245.Location = New System.Drawing.Point(0, 0)
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(2, 27)
        Me.Panel245.TabIndex = 238
        '
        'Panel246
        '
        Me.Panel246.BackColor = System.Drawing.Color.DimGray
        Me.Panel246.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel246.Location = New System.Drawing.Point(2, 0)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Size = New System.Drawing.Size(19, 2)
        Me.Panel246.TabIndex = 239
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox39.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 240
        Me.PictureBox39.TabStop = False
        '
        'picpanel40
        '
        Me.picpanel40.Controls.Add(Me.Panel241)
        Me.picpanel40.Controls.Add(Me.Panel240)
        Me.picpanel40.Controls.Add(Me.Panel239)
        Me.picpanel40.Controls.Add(Me.Panel238)
        Me.picpanel40.Controls.Add(Me.PictureBox40)
        Me.picpanel40.Location = New System.Drawing.Point(192, 279)
        Me.picpanel40.Name = "picpanel40"
        Me.picpanel40.Size = New System.Drawing.Size(23, 29)
        Me.picpanel40.TabIndex = 241
        Me.picpanel40.Visible = False
        '
        'Panel238
        '
        Me.Panel238.BackColor = System.Drawing.Color.DimGray
        Me.Panel238.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel238.Location = New System.Drawing.Point(21, 0)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(2, 29)
        Me.Panel238.TabIndex = 242
        '
        'Panel239
        '
        Me.Panel239.BackColor = System.Drawing.Color.DimGray
        Me.Panel239.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel239.Location = New System.Drawing.Point(0, 27)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(21, 2)
        Me.Panel239.TabIndex = 243
        '
        'Panel240
        '
        Me.Panel240.BackColor = System.Drawing.Color.DimGray
        Me.Panel240.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel240.Location = New System.Drawing.Point(0, 0)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(2, 27)
        Me.Panel240.TabIndex = 244
        '
        'Panel241
        '
        Me.Panel241.BackColor = System.Drawing.Color.DimGray
        Me.Panel241.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel241.Location = New System.Drawing.Point(2, 0)
        Me.Panel241.Name = "Panel241"
        Me.Panel241.Size = New System.Drawing.Size(19, 2)
        Me.Panel241.TabIndex = 245
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox40.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 246
        Me.PictureBox40.TabStop = False
        '
        'picpanel41
        '
        Me.picpanel41.Controls.Add(Me.Panel236)
        Me.picpanel41.Controls.Add(Me.Panel235)
        Me.picpanel41.Controls.Add(Me.Panel234)
        Me.picpanel41.Controls.Add(Me.Panel233)
        Me.picpanel41.Controls.Add(Me.PictureBox41)
        Me.picpanel41.Location = New System.Drawing.Point(8, 318)
        Me.picpanel41.Name = "picpanel41"
        Me.picpanel41.Size = New System.Drawing.Size(23, 29)
        Me.picpanel41.TabIndex = 247
        Me.picpanel41.Visible = False
        '
        'Panel233
        '
        Me.Panel233.BackColor = System.Drawing.Color.DimGray
        Me.Panel233.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel233.Location = New System.Drawing.Point(21, 0)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(2, 29)
        Me.Panel233.TabIndex = 248
        '
        'Panel234
        '
        Me.Panel234.BackColor = System.Drawing.Color.DimGray
        Me.Panel234.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel234.Location = New System.Drawing.Point(0, 27)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(21, 2)
        Me.Panel234.TabIndex = 249
        '
        'Panel235
        '
        Me.Panel235.BackColor = System.Drawing.Color.DimGray
        Me.Panel235.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel235.Location = New System.Drawing.Point(0, 0)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(2, 27)
        Me.Panel235.TabIndex = 250
        '
        'Panel236
        '
        Me.Panel236.BackColor = System.Drawing.Color.DimGray
        Me.Panel236.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel236.Location = New System.Drawing.Point(2, 0)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(19, 2)
        Me.Panel236.TabIndex = 251
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox41.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 252
        Me.PictureBox41.TabStop = False
        '
        'picpanel42
        '
        Me.picpanel42.Controls.Add(Me.Panel231)
        Me.picpanel42.Controls.Add(Me.Panel230)
        Me.picpanel42.Controls.Add(Me.Panel229)
        Me.picpanel42.Controls.Add(Me.Panel228)
        Me.picpanel42.Controls.Add(Me.PictureBox42)
        Me.picpanel42.Location = New System.Drawing.Point(54, 318)
        Me.picpanel42.Name = "picpanel42"
        Me.picpanel42.Size = New System.Drawing.Size(23, 29)
        Me.picpanel42.TabIndex = 253
        Me.picpanel42.Visible = False
        '
        'Panel228
        '
        Me.Panel228.BackColor = System.Drawing.Color.DimGray
        Me.Panel228.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel228.Location = New System.Drawing.Point(21, 0)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(2, 29)
        Me.Panel228.TabIndex = 254
        '
        'Panel229
        '
        Me.Panel229.BackColor = System.Drawing.Color.DimGray
        Me.Panel229.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel229.Location = New System.Drawing.Point(0, 27)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(21, 2)
        Me.Panel229.TabIndex = 255
        '
        'Panel230
        '
        Me.Panel230.BackColor = System.Drawing.Color.DimGray
        Me.Panel230.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel230.Location = New System.Drawing.Point(0, 0)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(2, 27)
        Me.Panel230.TabIndex = 256
        '
        'Panel231
        '
        Me.Panel231.BackColor = System.Drawing.Color.DimGray
        Me.Panel231.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel231.Location = New System.Drawing.Point(2, 0)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(19, 2)
        Me.Panel231.TabIndex = 257
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox42.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 258
        Me.PictureBox42.TabStop = False
        '
        'picpanel43
        '
        Me.picpanel43.Controls.Add(Me.Panel191)
        Me.picpanel43.Controls.Add(Me.Panel190)
        Me.picpanel43.Controls.Add(Me.Panel189)
        Me.picpanel43.Controls.Add(Me.Panel188)
        Me.picpanel43.Controls.Add(Me.PictureBox43)
        Me.picpanel43.Location = New System.Drawing.Point(100, 318)
        Me.picpanel43.Name = "picpanel43"
        Me.picpanel43.Size = New System.Drawing.Size(23, 29)
        Me.picpanel43.TabIndex = 259
        Me.picpanel43.Visible = False
        '
        'Panel188
        '
        Me.Panel188.BackColor = System.Drawing.Color.DimGray
        Me.Panel188.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel188.Location = New System.Drawing.Point(21, 0)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New System.Drawing.Size(2, 29)
        Me.Panel188.TabIndex = 260
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.DimGray
        Me.Panel189.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel189.Location = New System.Drawing.Point(0, 27)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(21, 2)
        Me.Panel189.TabIndex = 261
        '
        'Panel190
        '
        Me.Panel190.BackColor = System.Drawing.Color.DimGray
        Me.Panel190.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel190.Location = New System.Drawing.Point(0, 0)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(2, 27)
        Me.Panel190.TabIndex = 262
        '
        'Panel191
        '
        Me.Panel191.BackColor = System.Drawing.Color.DimGray
        Me.Panel191.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel191.Location = New System.Drawing.Point(2, 0)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(19, 2)
        Me.Panel191.TabIndex = 263
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox43.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 264
        Me.PictureBox43.TabStop = False
        '
        'picpanel44
        '
        Me.picpanel44.Controls.Add(Me.Panel221)
        Me.picpanel44.Controls.Add(Me.Panel220)
        Me.picpanel44.Controls.Add(Me.Panel219)
        Me.picpanel44.Controls.Add(Me.Panel218)
        Me.picpanel44.Controls.Add(Me.PictureBox44)
        Me.picpanel44.Location = New System.Drawing.Point(146, 318)
        Me.picpanel44.Name = "picpanel44"
        Me.picpanel44.Size = New System.Drawing.Size(23, 29)
        Me.picpanel44.TabIndex = 265
        Me.picpanel44.Visible = False
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.DimGray
        Me.Panel218.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel218.Location = New System.Drawing.Point(21, 0)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(2, 29)
        Me.Panel218.TabIndex = 266
        '
        'Panel219
        '
        Me.Panel219.BackColor = System.Drawing.Color.DimGray
        Me.Panel219.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel219.Location = New System.Drawing.Point(0, 27)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(21, 2)
        Me.Panel219.TabIndex = 267
        '
        'Panel220
        '
        Me.Panel220.BackColor = System.Drawing.Color.DimGray
        Me.Panel220.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel220.Location = New System.Drawing.Point(0, 0)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(2, 27)
        Me.Panel220.TabIndex = 268
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.DimGray
        Me.Panel221.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel221.Location = New System.Drawing.Point(2, 0)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(19, 2)
        Me.Panel221.TabIndex = 269
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox44.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 270
        Me.PictureBox44.TabStop = False
        '
        'picpanel45
        '
        Me.picpanel45.Controls.Add(Me.Panel216)
        Me.picpanel45.Controls.Add(Me.Panel215)
        Me.picpanel45.Controls.Add(Me.Panel214)
        Me.picpanel45.Controls.Add(Me.Panel213)
        Me.picpanel45.Controls.Add(Me.PictureBox45)
        Me.picpanel45.Location = New System.Drawing.Point(192, 318)
        Me.picpanel45.Name = "picpanel45"
        Me.picpanel45.Size = New System.Drawing.Size(23, 29)
        Me.picpanel45.TabIndex = 271
        Me.picpanel45.Visible = False
        '
        'Panel213
        '
        Me.Panel213.BackColor = System.Drawing.Color.DimGray
        Me.Panel213.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel213.Location = New System.Drawing.Point(21, 0)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(2, 29)
        Me.Panel213.TabIndex = 272
        '
        'Panel214
        '
        Me.Panel214.BackColor = System.Drawing.Color.DimGray
        Me.Panel214.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel214.Location = New System.Drawing.Point(0, 27)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(21, 2)
        Me.Panel214.TabIndex = 273
        '
        'Panel215
        '
        Me.Panel215.BackColor = System.Drawing.Color.DimGray
        Me.Panel215.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel215.Location = New System.Drawing.Point(0, 0)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(2, 27)
        Me.Panel215.TabIndex = 274
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.DimGray
        Me.Panel216.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel216.Location = New System.Drawing.Point(2, 0)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(19, 2)
        Me.Panel216.TabIndex = 275
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox45.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 276
        Me.PictureBox45.TabStop = False
        '
        'picpanel46
        '
        Me.picpanel46.Controls.Add(Me.Panel201)
        Me.picpanel46.Controls.Add(Me.Panel200)
        Me.picpanel46.Controls.Add(Me.Panel199)
        Me.picpanel46.Controls.Add(Me.Panel198)
        Me.picpanel46.Controls.Add(Me.PictureBox46)
        Me.picpanel46.Location = New System.Drawing.Point(8, 357)
        Me.picpanel46.Name = "picpanel46"
        Me.picpanel46.Size = New System.Drawing.Size(23, 29)
        Me.picpanel46.TabIndex = 277
        Me.picpanel46.Visible = False
        '
        'Panel198
        '
        Me.Panel198.BackColor = System.Drawing.Color.DimGray
        Me.Panel198.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel198.Location = New System.Drawing.Point(21, 0)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(2, 29)
        Me.Panel198.TabIndex = 278
        '
        'Panel199
        '
        Me.Panel199.BackColor = System.Drawing.Color.DimGray
        Me.Panel199.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel199.Location = New System.Drawing.Point(0, 27)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(21, 2)
        Me.Panel199.TabIndex = 279
        '
        'Panel200
        '
        Me.Panel200.BackColor = System.Drawing.Color.DimGray
        Me.Panel200.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel200.Location = New System.Drawing.Point(0, 0)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(2, 27)
        Me.Panel200.TabIndex = 280
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.DimGray
        Me.Panel201.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel201.Location = New System.Drawing.Point(2, 0)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(19, 2)
        Me.Panel201.TabIndex = 281
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox46.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 282
        Me.PictureBox46.TabStop = False
        '
        'picpanel47
        '
        Me.picpanel47.Controls.Add(Me.Panel196)
        Me.picpanel47.Controls.Add(Me.Panel195)
        Me.picpanel47.Controls.Add(Me.Panel194)
        Me.picpanel47.Controls.Add(Me.Panel193)
        Me.picpanel47.Controls.Add(Me.PictureBox47)
        Me.picpanel47.Location = New System.Drawing.Point(54, 357)
        Me.picpanel47.Name = "picpanel47"
        Me.picpanel47.Size = New System.Drawing.Size(23, 29)
        Me.picpanel47.TabIndex = 283
        Me.picpanel47.Visible = False
        '
        'Panel193
        '
        Me.Panel193.BackColor = System.Drawing.Color.DimGray
        Me.Panel193.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel193.Location = New System.Drawing.Point(21, 0)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(2, 29)
        Me.Panel193.TabIndex = 284
        '
        'Panel194
        '
        Me.Panel194.BackColor = System.Drawing.Color.DimGray
        Me.Panel194.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel194.Location = New System.Drawing.Point(0, 27)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(21, 2)
        Me.Panel194.TabIndex = 285
        '
        'Panel195
        '
        Me.Panel195.BackColor = System.Drawing.Color.DimGray
        Me.Panel195.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel195.Location = New System.Drawing.Point(0, 0)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(2, 27)
        Me.Panel195.TabIndex = 286
        '
        'Panel196
        '
        Me.Panel196.BackColor = System.Drawing.Color.DimGray
        Me.Panel196.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel196.Location = New System.Drawing.Point(2, 0)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(19, 2)
        Me.Panel196.TabIndex = 287
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox47.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 288
        Me.PictureBox47.TabStop = False
        '
        'picpanel48
        '
        Me.picpanel48.Controls.Add(Me.Panel181)
        Me.picpanel48.Controls.Add(Me.Panel180)
        Me.picpanel48.Controls.Add(Me.Panel179)
        Me.picpanel48.Controls.Add(Me.Panel178)
        Me.picpanel48.Controls.Add(Me.PictureBox48)
        Me.picpanel48.Location = New System.Drawing.Point(100, 357)
        Me.picpanel48.Name = "picpanel48"
        Me.picpanel48.Size = New System.Drawing.Size(23, 29)
        Me.picpanel48.TabIndex = 289
        Me.picpanel48.Visible = False
        '
        'Panel178
        '
        Me.Panel178.BackColor = System.Drawing.Color.DimGray
        Me.Panel178.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel178.Location = New System.Drawing.Point(21, 0)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(2, 29)
        Me.Panel178.TabIndex = 290
        '
        'Panel179
        '
        Me.Panel179.BackColor = System.Drawing.Color.DimGray
        Me.Panel179.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel179.Location = New System.Drawing.Point(0, 27)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(21, 2)
        Me.Panel179.TabIndex = 291
        '
        'Panel180
        '
        Me.Panel180.BackColor = System.Drawing.Color.DimGray
        Me.Panel180.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel180.Location = New System.Drawing.Point(0, 0)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(2, 27)
        Me.Panel180.TabIndex = 292
        '
        'Panel181
        '
        Me.Panel181.BackColor = System.Drawing.Color.DimGray
        Me.Panel181.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel181.Location = New System.Drawing.Point(2, 0)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(19, 2)
        Me.Panel181.TabIndex = 293
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox48.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 294
        Me.PictureBox48.TabStop = False
        '
        'picpanel49
        '
        Me.picpanel49.Controls.Add(Me.Panel186)
        Me.picpanel49.Controls.Add(Me.Panel185)
        Me.picpanel49.Controls.Add(Me.Panel184)
        Me.picpanel49.Controls.Add(Me.Panel183)
        Me.picpanel49.Controls.Add(Me.PictureBox49)
        Me.picpanel49.Location = New System.Drawing.Point(146, 357)
        Me.picpanel49.Name = "picpanel49"
        Me.picpanel49.Size = New System.Drawing.Size(23, 29)
        Me.picpanel49.TabIndex = 295
        Me.picpanel49.Visible = False
        '
        'Panel183
        '
        Me.Panel183.BackColor = System.Drawing.Color.DimGray
        Me.Panel183.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel183.Location = New System.Drawing.Point(21, 0)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(2, 29)
        Me.Panel183.TabIndex = 296
        '
        'Panel184
        '
        Me.Panel184.BackColor = System.Drawing.Color.DimGray
        Me.Panel184.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel184.Location = New System.Drawing.Point(0, 27)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(21, 2)
        Me.Panel184.TabIndex = 297
        '
        'Panel185
        '
        Me.Panel185.BackColor = System.Drawing.Color.DimGray
        Me.Panel185.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel185.Location = New System.Drawing.Point(0, 0)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(2, 27)
        Me.Panel185.TabIndex = 298
        '
        'Panel186
        '
        Me.Panel186.BackColor = System.Drawing.Color.DimGray
        Me.Panel186.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel186.Location = New System.Drawing.Point(2, 0)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(19, 2)
        Me.Panel186.TabIndex = 299
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox49.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 300
        Me.PictureBox49.TabStop = False
        '
        'picpanel50
        '
        Me.picpanel50.Controls.Add(Me.Panel226)
        Me.picpanel50.Controls.Add(Me.Panel225)
        Me.picpanel50.Controls.Add(Me.Panel224)
        Me.picpanel50.Controls.Add(Me.Panel223)
        Me.picpanel50.Controls.Add(Me.PictureBox50)
        Me.picpanel50.Location = New System.Drawing.Point(192, 357)
        Me.picpanel50.Name = "picpanel50"
        Me.picpanel50.Size = New System.Drawing.Size(23, 29)
        Me.picpanel50.TabIndex = 301
        Me.picpanel50.Visible = False
        '
        'Panel223
        '
        Me.Panel223.BackColor = System.Drawing.Color.DimGray
        Me.Panel223.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel223.Location = New System.Drawing.Point(21, 0)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(2, 29)
        Me.Panel223.TabIndex = 302
        '
        'Panel224
        '
        Me.Panel224.BackColor = System.Drawing.Color.DimGray
        Me.Panel224.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel224.Location = New System.Drawing.Point(0, 27)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(21, 2)
        Me.Panel224.TabIndex = 303
        '
        'Panel225
        '
        Me.Panel225.BackColor = System.Drawing.Color.DimGray
        Me.Panel225.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel225.Location = New System.Drawing.Point(0, 0)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(2, 27)
        Me.Panel225.TabIndex = 304
        '
        'Panel226
        '
        Me.Panel226.BackColor = System.Drawing.Color.DimGray
        Me.Panel226.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel226.Location = New System.Drawing.Point(2, 0)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(19, 2)
        Me.Panel226.TabIndex = 305
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox50.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(23, 29)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 306
        Me.PictureBox50.TabStop = False
        '
        'MovingText1
        '
        Me.MovingText1.AutoSize = True
        Me.MovingText1.BackColor = System.Drawing.Color.Transparent
        Me.MovingText1.ForeColor = System.Drawing.Color.Snow
        Me.MovingText1.Location = New System.Drawing.Point(8, 35)
        Me.MovingText1.Name = "MovingText1"
        Me.MovingText1.Size = New System.Drawing.Size(25, 13)
        Me.MovingText1.TabIndex = 307
        Me.MovingText1.Text = "CM1"
        Me.MovingText1.Visible = False
        '
        'MovingText2
        '
        Me.MovingText2.AutoSize = True
        Me.MovingText2.BackColor = System.Drawing.Color.Transparent
        Me.MovingText2.ForeColor = System.Drawing.Color.Snow
        Me.MovingText2.Location = New System.Drawing.Point(54, 35)
        Me.MovingText2.Name = "MovingText2"
        Me.MovingText2.Size = New System.Drawing.Size(25, 13)
        Me.MovingText2.TabIndex = 308
        Me.MovingText2.Text = "CM2"
        Me.MovingText2.Visible = False
        '
        'MovingText3
        '
        Me.MovingText3.AutoSize = True
        Me.MovingText3.BackColor = System.Drawing.Color.Transparent
        Me.MovingText3.ForeColor = System.Drawing.Color.Snow
        Me.MovingText3.Location = New System.Drawing.Point(100, 35)
        Me.MovingText3.Name = "MovingText3"
        Me.MovingText3.Size = New System.Drawing.Size(25, 13)
        Me.MovingText3.TabIndex = 309
        Me.MovingText3.Text = "CM3"
        Me.MovingText3.Visible = False
        '
        'MovingText4
        '
        Me.MovingText4.AutoSize = True
        Me.MovingText4.BackColor = System.Drawing.Color.Transparent
        Me.MovingText4.ForeColor = System.Drawing.Color.Snow
        Me.MovingText4.Location = New System.Drawing.Point(146, 35)
        Me.MovingText4.Name = "MovingText4"
        Me.MovingText4.Size = New System.Drawing.Size(25, 13)
        Me.MovingText4.TabIndex = 310
        Me.MovingText4.Text = "CM4"
        Me.MovingText4.Visible = False
        '
        'MovingText5
        '
        Me.MovingText5.AutoSize = True
        Me.MovingText5.BackColor = System.Drawing.Color.Transparent
        Me.MovingText5.ForeColor = System.Drawing.Color.Snow
        Me.MovingText5.Location = New System.Drawing.Point(192, 35)
        Me.MovingText5.Name = "MovingText5"
        Me.MovingText5.Size = New System.Drawing.Size(25, 13)
        Me.MovingText5.TabIndex = 311
        Me.MovingText5.Text = "CM5"
        Me.MovingText5.Visible = False
        '
        'MovingText6
        '
        Me.MovingText6.AutoSize = True
        Me.MovingText6.BackColor = System.Drawing.Color.Transparent
        Me.MovingText6.ForeColor = System.Drawing.Color.Snow
        Me.MovingText6.Location = New System.Drawing.Point(8, 74)
        Me.MovingText6.Name = "MovingText6"
        Me.MovingText6.Size = New System.Drawing.Size(25, 13)
        Me.MovingText6.TabIndex = 312
        Me.MovingText6.Text = "CM6"
        Me.MovingText6.Visible = False
        '
        'MovingText7
        '
        Me.MovingText7.AutoSize = True
        Me.MovingText7.BackColor = System.Drawing.Color.Transparent
        Me.MovingText7.ForeColor = System.Drawing.Color.Snow
        Me.MovingText7.Location = New System.Drawing.Point(54, 74)
        Me.MovingText7.Name = "MovingText7"
        Me.MovingText7.Size = New System.Drawing.Size(25, 13)
        Me.MovingText7.TabIndex = 313
        Me.MovingText7.Text = "CM7"
        Me.MovingText7.Visible = False
        '
        'MovingText8
        '
        Me.MovingText8.AutoSize = True
        Me.MovingText8.BackColor = System.Drawing.Color.Transparent
        Me.MovingText8.ForeColor = System.Drawing.Color.Snow
        Me.MovingText8.Location = New System.Drawing.Point(100, 74)
        Me.MovingText8.Name = "MovingText8"
        Me.MovingText8.Size = New System.Drawing.Size(25, 13)
        Me.MovingText8.TabIndex = 314
        Me.MovingText8.Text = "CM8"
        Me.MovingText8.Visible = False
        '
        'MovingText9
        '
        Me.MovingText9.AutoSize = True
        Me.MovingText9.BackColor = System.Drawing.Color.Transparent
        Me.MovingText9.ForeColor = System.Drawing.Color.Snow
        Me.MovingText9.Location = New System.Drawing.Point(146, 74)
        Me.MovingText9.Name = "MovingText9"
        Me.MovingText9.Size = New System.Drawing.Size(25, 13)
        Me.MovingText9.TabIndex = 315
        Me.MovingText9.Text = "CM9"
        Me.MovingText9.Visible = False
        '
        'MovingText10
        '
        Me.MovingText10.AutoSize = True
        Me.MovingText10.BackColor = System.Drawing.Color.Transparent
        Me.MovingText10.ForeColor = System.Drawing.Color.Snow
        Me.MovingText10.Location = New System.Drawing.Point(192, 74)
        Me.MovingText10.Name = "MovingText10"
        Me.MovingText10.Size = New System.Drawing.Size(31, 13)
        Me.MovingText10.TabIndex = 316
        Me.MovingText10.Text = "CM10"
        Me.MovingText10.Visible = False
        '
        'MovingText11
        '
        Me.MovingText11.AutoSize = True
        Me.MovingText11.BackColor = System.Drawing.Color.Transparent
        Me.MovingText11.ForeColor = System.Drawing.Color.Snow
        Me.MovingText11.Location = New System.Drawing.Point(8, 113)
        Me.MovingText11.Name = "MovingText11"
        Me.MovingText11.Size = New System.Drawing.Size(31, 13)
        Me.MovingText11.TabIndex = 317
        Me.MovingText11.Text = "CM11"
        Me.MovingText11.Visible = False
        '
        'MovingText12
        '
        Me.MovingText12.AutoSize = True
        Me.MovingText12.BackColor = System.Drawing.Color.Transparent
        Me.MovingText12.ForeColor = System.Drawing.Color.Snow
        Me.MovingText12.Location = New System.Drawing.Point(54, 113)
        Me.MovingText12.Name = "MovingText12"
        Me.MovingText12.Size = New System.Drawing.Size(31, 13)
        Me.MovingText12.TabIndex = 318
        Me.MovingText12.Text = "CM12"
        Me.MovingText12.Visible = False
        '
        'MovingText13
        '
        Me.MovingText13.AutoSize = True
        Me.MovingText13.BackColor = System.Drawing.Color.Transparent
        Me.MovingText13.ForeColor = System.Drawing.Color.Snow
        Me.MovingText13.Location = New System.Drawing.Point(100, 113)
        Me.MovingText13.Name = "MovingText13"
        Me.MovingText13.Size = New System.Drawing.Size(31, 13)
        Me.MovingText13.TabIndex = 319
        Me.MovingText13.Text = "CM13"
        Me.MovingText13.Visible = False
        '
        'MovingText14
        '
        Me.MovingText14.AutoSize = True
        Me.MovingText14.BackColor = System.Drawing.Color.Transparent
        Me.MovingText14.ForeColor = System.Drawing.Color.Snow
        Me.MovingText14.Location = New System.Drawing.Point(146, 113)
        Me.MovingText14.Name = "MovingText14"
        Me.MovingText14.Size = New System.Drawing.Size(31, 13)
        Me.MovingText14.TabIndex = 320
        Me.MovingText14.Text = "CM14"
        Me.MovingText14.Visible = False
        '
        'MovingText15
        '
        Me.MovingText15.AutoSize = True
        Me.MovingText15.BackColor = System.Drawing.Color.Transparent
        Me.MovingText15.ForeColor = System.Drawing.Color.Snow
        Me.MovingText15.Location = New System.Drawing.Point(192, 113)
        Me.MovingText15.Name = "MovingText15"
        Me.MovingText15.Size = New System.Drawing.Size(31, 13)
        Me.MovingText15.TabIndex = 321
        Me.MovingText15.Text = "CM15"
        Me.MovingText15.Visible = False
        '
        'MovingText16
        '
        Me.MovingText16.AutoSize = True
        Me.MovingText16.BackColor = System.Drawing.Color.Transparent
        Me.MovingText16.ForeColor = System.Drawing.Color.Snow
        Me.MovingText16.Location = New System.Drawing.Point(8, 152)
        Me.MovingText16.Name = "MovingText16"
        Me.MovingText16.Size = New System.Drawing.Size(31, 13)
        Me.MovingText16.TabIndex = 322
        Me.MovingText16.Text = "CM16"
        Me.MovingText16.Visible = False
        '
        'MovingText17
        '
        Me.MovingText17.AutoSize = True
        Me.MovingText17.BackColor = System.Drawing.Color.Transparent
        Me.MovingText17.ForeColor = System.Drawing.Color.Snow
        Me.MovingText17.Location = New System.Drawing.Point(54, 152)
        Me.MovingText17.Name = "MovingText17"
        Me.MovingText17.Size = New System.Drawing.Size(31, 13)
        Me.MovingText17.TabIndex = 323
        Me.MovingText17.Text = "CM17"
        Me.MovingText17.Visible = False
        '
        'MovingText18
        '
        Me.MovingText18.AutoSize = True
        Me.MovingText18.BackColor = System.Drawing.Color.Transparent
        Me.MovingText18.ForeColor = System.Drawing.Color.Snow
        Me.MovingText18.Location = New System.Drawing.Point(100, 152)
        Me.MovingText18.Name = "MovingText18"
        Me.MovingText18.Size = New System.Drawing.Size(31, 13)
        Me.MovingText18.TabIndex = 324
        Me.MovingText18.Text = "CM18"
        Me.MovingText18.Visible = False
        '
        'MovingText19
        '
        Me.MovingText19.AutoSize = True
        Me.MovingText19.BackColor = System.Drawing.Color.Transparent
        Me.MovingText19.ForeColor = System.Drawing.Color.Snow
        Me.MovingText19.Location = New System.Drawing.Point(146, 152)
        Me.MovingText19.Name = "MovingText19"
        Me.MovingText19.Size = New System.Drawing.Size(31, 13)
        Me.MovingText19.TabIndex = 325
        Me.MovingText19.Text = "CM19"
        Me.MovingText19.Visible = False
        '
        'MovingText20
        '
        Me.MovingText20.AutoSize = True
        Me.MovingText20.BackColor = System.Drawing.Color.Transparent
        Me.MovingText20.ForeColor = System.Drawing.Color.Snow
        Me.MovingText20.Location = New System.Drawing.Point(192, 152)
        Me.MovingText20.Name = "MovingText20"
        Me.MovingText20.Size = New System.Drawing.Size(31, 13)
        Me.MovingText20.TabIndex = 326
        Me.MovingText20.Text = "CM20"
        Me.MovingText20.Visible = False
        '
        'MovingText21
        '
        Me.MovingText21.AutoSize = True
        Me.MovingText21.BackColor = System.Drawing.Color.Transparent
        Me.MovingText21.ForeColor = System.Drawing.Color.Snow
        Me.MovingText21.Location = New System.Drawing.Point(8, 191)
        Me.MovingText21.Name = "MovingText21"
        Me.MovingText21.Size = New System.Drawing.Size(31, 13)
        Me.MovingText21.TabIndex = 327
        Me.MovingText21.Text = "CM21"
        Me.MovingText21.Visible = False
        '
        'MovingText22
        '
        Me.MovingText22.AutoSize = True
        Me.MovingText22.BackColor = System.Drawing.Color.Transparent
        Me.MovingText22.ForeColor = System.Drawing.Color.Snow
        Me.MovingText22.Location = New System.Drawing.Point(54, 191)
        Me.MovingText22.Name = "MovingText22"
        Me.MovingText22.Size = New System.Drawing.Size(31, 13)
        Me.MovingText22.TabIndex = 328
        Me.MovingText22.Text = "CM22"
        Me.MovingText22.Visible = False
        '
        'MovingText23
        '
        Me.MovingText23.AutoSize = True
        Me.MovingText23.BackColor = System.Drawing.Color.Transparent
        Me.MovingText23.ForeColor = System.Drawing.Color.Snow
        Me.MovingText23.Location = New System.Drawing.Point(100, 191)
        Me.MovingText23.Name = "MovingText23"
        Me.MovingText23.Size = New System.Drawing.Size(31, 13)
        Me.MovingText23.TabIndex = 329
        Me.MovingText23.Text = "CM23"
        Me.MovingText23.Visible = False
        '
        'MovingText24
        '
        Me.MovingText24.AutoSize = True
        Me.MovingText24.BackColor = System.Drawing.Color.Transparent
        Me.MovingText24.ForeColor = System.Drawing.Color.Snow
        Me.MovingText24.Location = New System.Drawing.Point(146, 191)
        Me.MovingText24.Name = "MovingText24"
        Me.MovingText24.Size = New System.Drawing.Size(31, 13)
        Me.MovingText24.TabIndex = 330
        Me.MovingText24.Text = "CM24"
        Me.MovingText24.Visible = False
        '
        'MovingText25
        '
        Me.MovingText25.AutoSize = True
        Me.MovingText25.BackColor = System.Drawing.Color.Transparent
        Me.MovingText25.ForeColor = System.Drawing.Color.Snow
        Me.MovingText25.Location = New System.Drawing.Point(192, 191)
        Me.MovingText25.Name = "MovingText25"
        Me.MovingText25.Size = New System.Drawing.Size(31, 13)
        Me.MovingText25.TabIndex = 331
        Me.MovingText25.Text = "CM25"
        Me.MovingText25.Visible = False
        '
        'MovingText26
        '
        Me.MovingText26.AutoSize = True
        Me.MovingText26.BackColor = System.Drawing.Color.Transparent
        Me.MovingText26.ForeColor = System.Drawing.Color.Snow
        Me.MovingText26.Location = New System.Drawing.Point(8, 230)
        Me.MovingText26.Name = "MovingText26"
        Me.MovingText26.Size = New System.Drawing.Size(31, 13)
        Me.MovingText26.TabIndex = 332
        Me.MovingText26.Text = "CM26"
        Me.MovingText26.Visible = False
        '
        'MovingText27
        '
        Me.MovingText27.AutoSize = True
        Me.MovingText27.BackColor = System.Drawing.Color.Transparent
        Me.MovingText27.ForeColor = System.Drawing.Color.Snow
        Me.MovingText27.Location = New System.Drawing.Point(54, 230)
        Me.MovingText27.Name = "MovingText27"
        Me.MovingText27.Size = New System.Drawing.Size(31, 13)
        Me.MovingText27.TabIndex = 333
        Me.MovingText27.Text = "CM27"
        Me.MovingText27.Visible = False
        '
        'MovingText28
        '
        Me.MovingText28.AutoSize = True
        Me.MovingText28.BackColor = System.Drawing.Color.Transparent
        Me.MovingText28.ForeColor = System.Drawing.Color.Snow
        Me.MovingText28.Location = New System.Drawing.Point(100, 230)
        Me.MovingText28.Name = "MovingText28"
        Me.MovingText28.Size = New System.Drawing.Size(31, 13)
        Me.MovingText28.TabIndex = 334
        Me.MovingText28.Text = "CM28"
        Me.MovingText28.Visible = False
        '
        'MovingText29
        '
        Me.MovingText29.AutoSize = True
        Me.MovingText29.BackColor = System.Drawing.Color.Transparent
        Me.MovingText29.ForeColor = System.Drawing.Color.Snow
        Me.MovingText29.Location = New System.Drawing.Point(146, 230)
        Me.MovingText29.Name = "MovingText29"
        Me.MovingText29.Size = New System.Drawing.Size(31, 13)
        Me.MovingText29.TabIndex = 335
        Me.MovingText29.Text = "CM29"
        Me.MovingText29.Visible = False
        '
        'MovingText30
        '
        Me.MovingText30.AutoSize = True
        Me.MovingText30.BackColor = System.Drawing.Color.Transparent
        Me.MovingText30.ForeColor = System.Drawing.Color.Snow
        Me.MovingText30.Location = New System.Drawing.Point(192, 230)
        Me.MovingText30.Name = "MovingText30"
        Me.MovingText30.Size = New System.Drawing.Size(31, 13)
        Me.MovingText30.TabIndex = 336
        Me.MovingText30.Text = "CM30"
        Me.MovingText30.Visible = False
        '
        'MovingText31
        '
        Me.MovingText31.AutoSize = True
        Me.MovingText31.BackColor = System.Drawing.Color.Transparent
        Me.MovingText31.ForeColor = System.Drawing.Color.Snow
        Me.MovingText31.Location = New System.Drawing.Point(8, 269)
        Me.MovingText31.Name = "MovingText31"
        Me.MovingText31.Size = New System.Drawing.Size(31, 13)
        Me.MovingText31.TabIndex = 337
        Me.MovingText31.Text = "CM31"
        Me.MovingText31.Visible = False
        '
        'MovingText32
        '
        Me.MovingText32.AutoSize = True
        Me.MovingText32.BackColor = System.Drawing.Color.Transparent
        Me.MovingText32.ForeColor = System.Drawing.Color.Snow
        Me.MovingText32.Location = New System.Drawing.Point(54, 269)
        Me.MovingText32.Name = "MovingText32"
        Me.MovingText32.Size = New System.Drawing.Size(31, 13)
        Me.MovingText32.TabIndex = 338
        Me.MovingText32.Text = "CM32"
        Me.MovingText32.Visible = False
        '
        'MovingText33
        '
        Me.MovingText33.AutoSize = True
        Me.MovingText33.BackColor = System.Drawing.Color.Transparent
        Me.MovingText33.ForeColor = System.Drawing.Color.Snow
        Me.MovingText33.Location = New System.Drawing.Point(100, 269)
        Me.MovingText33.Name = "MovingText33"
        Me.MovingText33.Size = New System.Drawing.Size(31, 13)
        Me.MovingText33.TabIndex = 339
        Me.MovingText33.Text = "CM33"
        Me.MovingText33.Visible = False
        '
        'MovingText34
        '
        Me.MovingText34.AutoSize = True
        Me.MovingText34.BackColor = System.Drawing.Color.Transparent
        Me.MovingText34.ForeColor = System.Drawing.Color.Snow
        Me.MovingText34.Location = New System.Drawing.Point(146, 269)
        Me.MovingText34.Name = "MovingText34"
        Me.MovingText34.Size = New System.Drawing.Size(31, 13)
        Me.MovingText34.TabIndex = 340
        Me.MovingText34.Text = "CM34"
        Me.MovingText34.Visible = False
        '
        'MovingText35
        '
        Me.MovingText35.AutoSize = True
        Me.MovingText35.BackColor = System.Drawing.Color.Transparent
        Me.MovingText35.ForeColor = System.Drawing.Color.Snow
        Me.MovingText35.Location = New System.Drawing.Point(192, 269)
        Me.MovingText35.Name = "MovingText35"
        Me.MovingText35.Size = New System.Drawing.Size(31, 13)
        Me.MovingText35.TabIndex = 341
        Me.MovingText35.Text = "CM35"
        Me.MovingText35.Visible = False
        '
        'MovingText36
        '
        Me.MovingText36.AutoSize = True
        Me.MovingText36.BackColor = System.Drawing.Color.Transparent
        Me.MovingText36.ForeColor = System.Drawing.Color.Snow
        Me.MovingText36.Location = New System.Drawing.Point(8, 308)
        Me.MovingText36.Name = "MovingText36"
        Me.MovingText36.Size = New System.Drawing.Size(31, 13)
        Me.MovingText36.TabIndex = 342
        Me.MovingText36.Text = "CM36"
        Me.MovingText36.Visible = False
        '
        'MovingText37
        '
        Me.MovingText37.AutoSize = True
        Me.MovingText37.BackColor = System.Drawing.Color.Transparent
        Me.MovingText37.ForeColor = System.Drawing.Color.Snow
        Me.MovingText37.Location = New System.Drawing.Point(54, 308)
        Me.MovingText37.Name = "MovingText37"
        Me.MovingText37.Size = New System.Drawing.Size(31, 13)
        Me.MovingText37.TabIndex = 343
        Me.MovingText37.Text = "CM37"
        Me.MovingText37.Visible = False
        '
        'MovingText38
        '
        Me.MovingText38.AutoSize = True
        Me.MovingText38.BackColor = System.Drawing.Color.Transparent
        Me.MovingText38.ForeColor = System.Drawing.Color.Snow
        Me.MovingText38.Location = New System.Drawing.Point(100, 308)
        Me.MovingText38.Name = "MovingText38"
        Me.MovingText38.Size = New System.Drawing.Size(31, 13)
        Me.MovingText38.TabIndex = 344
        Me.MovingText38.Text = "CM38"
        Me.MovingText38.Visible = False
        '
        'MovingText39
        '
        Me.MovingText39.AutoSize = True
        Me.MovingText39.BackColor = System.Drawing.Color.Transparent
        Me.MovingText39.ForeColor = System.Drawing.Color.Snow
        Me.MovingText39.Location = New System.Drawing.Point(146, 308)
        Me.MovingText39.Name = "MovingText39"
        Me.MovingText39.Size = New System.Drawing.Size(31, 13)
        Me.MovingText39.TabIndex = 345
        Me.MovingText39.Text = "CM39"
        Me.MovingText39.Visible = False
        '
        'MovingText40
        '
        Me.MovingText40.AutoSize = True
        Me.MovingText40.BackColor = System.Drawing.Color.Transparent
        Me.MovingText40.ForeColor = System.Drawing.Color.Snow
        Me.MovingText40.Location = New System.Drawing.Point(192, 308)
        Me.MovingText40.Name = "MovingText40"
        Me.MovingText40.Size = New System.Drawing.Size(31, 13)
        Me.MovingText40.TabIndex = 346
        Me.MovingText40.Text = "CM40"
        Me.MovingText40.Visible = False
        '
        'MovingText41
        '
        Me.MovingText41.AutoSize = True
        Me.MovingText41.BackColor = System.Drawing.Color.Transparent
        Me.MovingText41.ForeColor = System.Drawing.Color.Snow
        Me.MovingText41.Location = New System.Drawing.Point(8, 347)
        Me.MovingText41.Name = "MovingText41"
        Me.MovingText41.Size = New System.Drawing.Size(31, 13)
        Me.MovingText41.TabIndex = 347
        Me.MovingText41.Text = "CM41"
        Me.MovingText41.Visible = False
        '
        'MovingText42
        '
        Me.MovingText42.AutoSize = True
        Me.MovingText42.BackColor = System.Drawing.Color.Transparent
        Me.MovingText42.ForeColor = System.Drawing.Color.Snow
        Me.MovingText42.Location = New System.Drawing.Point(54, 347)
        Me.MovingText42.Name = "MovingText42"
        Me.MovingText42.Size = New System.Drawing.Size(31, 13)
        Me.MovingText42.TabIndex = 348
        Me.MovingText42.Text = "CM42"
        Me.MovingText42.Visible = False
        '
        'MovingText43
        '
        Me.MovingText43.AutoSize = True
        Me.MovingText43.BackColor = System.Drawing.Color.Transparent
        Me.MovingText43.ForeColor = System.Drawing.Color.Snow
        Me.MovingText43.Location = New System.Drawing.Point(100, 347)
        Me.MovingText43.Name = "MovingText43"
        Me.MovingText43.Size = New System.Drawing.Size(31, 13)
        Me.MovingText43.TabIndex = 349
        Me.MovingText43.Text = "CM43"
        Me.MovingText43.Visible = False
        '
        'MovingText44
        '
        Me.MovingText44.AutoSize = True
        Me.MovingText44.BackColor = System.Drawing.Color.Transparent
        Me.MovingText44.ForeColor = System.Drawing.Color.Snow
        Me.MovingText44.Location = New System.Drawing.Point(146, 347)
        Me.MovingText44.Name = "MovingText44"
        Me.MovingText44.Size = New System.Drawing.Size(31, 13)
        Me.MovingText44.TabIndex = 350
        Me.MovingText44.Text = "CM44"
        Me.MovingText44.Visible = False
        '
        'MovingText45
        '
        Me.MovingText45.AutoSize = True
        Me.MovingText45.BackColor = System.Drawing.Color.Transparent
        Me.MovingText45.ForeColor = System.Drawing.Color.Snow
        Me.MovingText45.Location = New System.Drawing.Point(192, 347)
        Me.MovingText45.Name = "MovingText45"
        Me.MovingText45.Size = New System.Drawing.Size(31, 13)
        Me.MovingText45.TabIndex = 351
        Me.MovingText45.Text = "CM45"
        Me.MovingText45.Visible = False
        '
        'MovingText46
        '
        Me.MovingText46.AutoSize = True
        Me.MovingText46.BackColor = System.Drawing.Color.Transparent
        Me.MovingText46.ForeColor = System.Drawing.Color.Snow
        Me.MovingText46.Location = New System.Drawing.Point(8, 386)
        Me.MovingText46.Name = "MovingText46"
        Me.MovingText46.Size = New System.Drawing.Size(31, 13)
        Me.MovingText46.TabIndex = 352
        Me.MovingText46.Text = "CM46"
        Me.MovingText46.Visible = False
        '
        'MovingText47
        '
        Me.MovingText47.AutoSize = True
        Me.MovingText47.BackColor = System.Drawing.Color.Transparent
        Me.MovingText47.ForeColor = System.Drawing.Color.Snow
        Me.MovingText47.Location = New System.Drawing.Point(54, 386)
        Me.MovingText47.Name = "MovingText47"
        Me.MovingText47.Size = New System.Drawing.Size(31, 13)
        Me.MovingText47.TabIndex = 353
        Me.MovingText47.Text = "CM47"
        Me.MovingText47.Visible = False
        '
        'MovingText48
        '
        Me.MovingText48.AutoSize = True
        Me.MovingText48.BackColor = System.Drawing.Color.Transparent
        Me.MovingText48.ForeColor = System.Drawing.Color.Snow
        Me.MovingText48.Location = New System.Drawing.Point(100, 386)
        Me.MovingText48.Name = "MovingText48"
        Me.MovingText48.Size = New System.Drawing.Size(31, 13)
        Me.MovingText48.TabIndex = 354
        Me.MovingText48.Text = "CM48"
        Me.MovingText48.Visible = False
        '
        'MovingText49
        '
        Me.MovingText49.AutoSize = True
        Me.MovingText49.BackColor = System.Drawing.Color.Transparent
        Me.MovingText49.ForeColor = System.Drawing.Color.Snow
        Me.MovingText49.Location = New System.Drawing.Point(146, 386)
        Me.MovingText49.Name = "MovingText49"
        Me.MovingText49.Size = New System.Drawing.Size(31, 13)
        Me.MovingText49.TabIndex = 355
        Me.MovingText49.Text = "CM49"
        Me.MovingText49.Visible = False
        '
        'MovingText50
        '
        Me.MovingText50.AutoSize = True
        Me.MovingText50.BackColor = System.Drawing.Color.Transparent
        Me.MovingText50.ForeColor = System.Drawing.Color.Snow
        Me.MovingText50.Location = New System.Drawing.Point(192, 386)
        Me.MovingText50.Name = "MovingText50"
        Me.MovingText50.Size = New System.Drawing.Size(31, 13)
        Me.MovingText50.TabIndex = 356
        Me.MovingText50.Text = "CM50"
        Me.MovingText50.Visible = False
        '
        'CreateRichTextBox1
        '
        Me.CreateRichTextBox1.Location = New System.Drawing.Point(8, 400)
        Me.CreateRichTextBox1.Name = "CreateRichTextBox1"
        Me.CreateRichTextBox1.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox1.TabIndex = 357
        Me.CreateRichTextBox1.Text = ""
        Me.CreateRichTextBox1.Visible = False
        '
        'CreateRichTextBox2
        '
        Me.CreateRichTextBox2.Location = New System.Drawing.Point(54, 400)
        Me.CreateRichTextBox2.Name = "CreateRichTextBox2"
        Me.CreateRichTextBox2.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox2.TabIndex = 358
        Me.CreateRichTextBox2.Text = ""
        Me.CreateRichTextBox2.Visible = False
        '
        'CreateRichTextBox3
        '
        Me.CreateRichTextBox3.Location = New System.Drawing.Point(100, 400)
        Me.CreateRichTextBox3.Name = "CreateRichTextBox3"
        Me.CreateRichTextBox3.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox3.TabIndex = 359
        Me.CreateRichTextBox3.Text = ""
        Me.CreateRichTextBox3.Visible = False
        '
        'CreateRichTextBox4
        '
        Me.CreateRichTextBox4.Location = New System.Drawing.Point(146, 400)
        Me.CreateRichTextBox4.Name = "CreateRichTextBox4"
        Me.CreateRichTextBox4.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox4.TabIndex = 360
        Me.CreateRichTextBox4.Text = ""
        Me.CreateRichTextBox4.Visible = False
        '
        'CreateRichTextBox5
        '
        Me.CreateRichTextBox5.Location = New System.Drawing.Point(192, 400)
        Me.CreateRichTextBox5.Name = "CreateRichTextBox5"
        Me.CreateRichTextBox5.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox5.TabIndex = 361
        Me.CreateRichTextBox5.Text = ""
        Me.CreateRichTextBox5.Visible = False
        '
        'CreateRichTextBox6
        '
        Me.CreateRichTextBox6.Location = New System.Drawing.Point(8, 417)
        Me.CreateRichTextBox6.Name = "CreateRichTextBox6"
        Me.CreateRichTextBox6.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox6.TabIndex = 362
        Me.CreateRichTextBox6.Text = ""
        Me.CreateRichTextBox6.Visible = False
        '
        'CreateRichTextBox7
        '
        Me.CreateRichTextBox7.Location = New System.Drawing.Point(54, 417)
        Me.CreateRichTextBox7.Name = "CreateRichTextBox7"
        Me.CreateRichTextBox7.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox7.TabIndex = 363
        Me.CreateRichTextBox7.Text = ""
        Me.CreateRichTextBox7.Visible = False
        '
        'CreateRichTextBox8
        '
        Me.CreateRichTextBox8.Location = New System.Drawing.Point(100, 417)
        Me.CreateRichTextBox8.Name = "CreateRichTextBox8"
        Me.CreateRichTextBox8.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox8.TabIndex = 364
        Me.CreateRichTextBox8.Text = ""
        Me.CreateRichTextBox8.Visible = False
        '
        'CreateRichTextBox9
        '
        Me.CreateRichTextBox9.Location = New System.Drawing.Point(146, 417)
        Me.CreateRichTextBox9.Name = "CreateRichTextBox9"
        Me.CreateRichTextBox9.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox9.TabIndex = 365
        Me.CreateRichTextBox9.Text = ""
        Me.CreateRichTextBox9.Visible = False
        '
        'CreateRichTextBox10
        '
        Me.CreateRichTextBox10.Location = New System.Drawing.Point(192, 417)
        Me.CreateRichTextBox10.Name = "CreateRichTextBox10"
        Me.CreateRichTextBox10.Size = New System.Drawing.Size(43, 15)
        Me.CreateRichTextBox10.TabIndex = 366
        Me.CreateRichTextBox10.Text = ""
        Me.CreateRichTextBox10.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CreatePic1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(242, 440)
        Me.Controls.Add(Me.MovingText1)
        Me.Controls.Add(Me.MovingText2)
        Me.Controls.Add(Me.MovingText3)
        Me.Controls.Add(Me.MovingText4)
        Me.Controls.Add(Me.MovingText5)
        Me.Controls.Add(Me.MovingText6)
        Me.Controls.Add(Me.MovingText7)
        Me.Controls.Add(Me.MovingText8)
        Me.Controls.Add(Me.MovingText9)
        Me.Controls.Add(Me.MovingText10)
        Me.Controls.Add(Me.MovingText11)
        Me.Controls.Add(Me.MovingText12)
        Me.Controls.Add(Me.MovingText13)
        Me.Controls.Add(Me.MovingText14)
        Me.Controls.Add(Me.MovingText15)
        Me.Controls.Add(Me.MovingText16)
        Me.Controls.Add(Me.MovingText17)
        Me.Controls.Add(Me.MovingText18)
        Me.Controls.Add(Me.MovingText19)
        Me.Controls.Add(Me.MovingText20)
        Me.Controls.Add(Me.MovingText21)
        Me.Controls.Add(Me.MovingText22)
        Me.Controls.Add(Me.MovingText23)
        Me.Controls.Add(Me.MovingText24)
        Me.Controls.Add(Me.MovingText25)
        Me.Controls.Add(Me.MovingText26)
        Me.Controls.Add(Me.MovingText27)
        Me.Controls.Add(Me.MovingText28)
        Me.Controls.Add(Me.MovingText29)
        Me.Controls.Add(Me.MovingText30)
        Me.Controls.Add(Me.MovingText31)
        Me.Controls.Add(Me.MovingText32)
        Me.Controls.Add(Me.MovingText33)
        Me.Controls.Add(Me.MovingText34)
        Me.Controls.Add(Me.MovingText35)
        Me.Controls.Add(Me.MovingText36)
        Me.Controls.Add(Me.MovingText37)
        Me.Controls.Add(Me.MovingText38)
        Me.Controls.Add(Me.MovingText39)
        Me.Controls.Add(Me.MovingText40)
        Me.Controls.Add(Me.MovingText41)
        Me.Controls.Add(Me.MovingText42)
        Me.Controls.Add(Me.MovingText43)
        Me.Controls.Add(Me.MovingText44)
        Me.Controls.Add(Me.MovingText45)
        Me.Controls.Add(Me.MovingText46)
        Me.Controls.Add(Me.MovingText47)
        Me.Controls.Add(Me.MovingText48)
        Me.Controls.Add(Me.MovingText49)
        Me.Controls.Add(Me.MovingText50)
        Me.Controls.Add(Me.CreateRichTextBox1)
        Me.Controls.Add(Me.CreateRichTextBox2)
        Me.Controls.Add(Me.CreateRichTextBox3)
        Me.Controls.Add(Me.CreateRichTextBox4)
        Me.Controls.Add(Me.CreateRichTextBox5)
        Me.Controls.Add(Me.CreateRichTextBox6)
        Me.Controls.Add(Me.CreateRichTextBox7)
        Me.Controls.Add(Me.CreateRichTextBox8)
        Me.Controls.Add(Me.CreateRichTextBox9)
        Me.Controls.Add(Me.CreateRichTextBox10)
        Me.Controls.Add(Me.picpanel1)
        Me.Controls.Add(Me.picpanel2)
        Me.Controls.Add(Me.picpanel3)
        Me.Controls.Add(Me.picpanel4)
        Me.Controls.Add(Me.picpanel5)
        Me.Controls.Add(Me.picpanel6)
        Me.Controls.Add(Me.picpanel7)
        Me.Controls.Add(Me.picpanel8)
        Me.Controls.Add(Me.picpanel9)
        Me.Controls.Add(Me.picpanel10)
        Me.Controls.Add(Me.picpanel11)
        Me.Controls.Add(Me.picpanel12)
        Me.Controls.Add(Me.picpanel13)
        Me.Controls.Add(Me.picpanel14)
        Me.Controls.Add(Me.picpanel15)
        Me.Controls.Add(Me.picpanel16)
        Me.Controls.Add(Me.picpanel17)
        Me.Controls.Add(Me.picpanel18)
        Me.Controls.Add(Me.picpanel19)
        Me.Controls.Add(Me.picpanel20)
        Me.Controls.Add(Me.picpanel21)
        Me.Controls.Add(Me.picpanel22)
        Me.Controls.Add(Me.picpanel23)
        Me.Controls.Add(Me.picpanel24)
        Me.Controls.Add(Me.picpanel25)
        Me.Controls.Add(Me.picpanel26)
        Me.Controls.Add(Me.picpanel27)
        Me.Controls.Add(Me.picpanel28)
        Me.Controls.Add(Me.picpanel29)
        Me.Controls.Add(Me.picpanel30)
        Me.Controls.Add(Me.picpanel31)
        Me.Controls.Add(Me.picpanel32)
        Me.Controls.Add(Me.picpanel33)
        Me.Controls.Add(Me.picpanel34)
        Me.Controls.Add(Me.picpanel35)
        Me.Controls.Add(Me.picpanel36)
        Me.Controls.Add(Me.picpanel37)
        Me.Controls.Add(Me.picpanel38)
        Me.Controls.Add(Me.picpanel39)
        Me.Controls.Add(Me.picpanel40)
        Me.Controls.Add(Me.picpanel41)
        Me.Controls.Add(Me.picpanel42)
        Me.Controls.Add(Me.picpanel43)
        Me.Controls.Add(Me.picpanel44)
        Me.Controls.Add(Me.picpanel45)
        Me.Controls.Add(Me.picpanel46)
        Me.Controls.Add(Me.picpanel47)
        Me.Controls.Add(Me.picpanel48)
        Me.Controls.Add(Me.picpanel49)
        Me.Controls.Add(Me.picpanel50)
        Me.Controls.Add(Me.CoverPageMediaPlayer)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(43, 46)
        Me.Name = "CreatePic1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PICTURE"
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverPageMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel4.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel5.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel6.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel7.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel8.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel9.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel10.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel11.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel12.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel13.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel14.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel15.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel16.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel17.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel18.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel19.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel20.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel21.ResumeLayout(False)
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel22.ResumeLayout(False)
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel23.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel24.ResumeLayout(False)
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel25.ResumeLayout(False)
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel26.ResumeLayout(False)
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel27.ResumeLayout(False)
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel28.ResumeLayout(False)
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel29.ResumeLayout(False)
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel30.ResumeLayout(False)
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel31.ResumeLayout(False)
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel32.ResumeLayout(False)
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel33.ResumeLayout(False)
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel34.ResumeLayout(False)
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel35.ResumeLayout(False)
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel36.ResumeLayout(False)
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel37.ResumeLayout(False)
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel38.ResumeLayout(False)
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel39.ResumeLayout(False)
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel40.ResumeLayout(False)
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel41.ResumeLayout(False)
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel42.ResumeLayout(False)
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel43.ResumeLayout(False)
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel44.ResumeLayout(False)
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel45.ResumeLayout(False)
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel46.ResumeLayout(False)
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel47.ResumeLayout(False)
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel48.ResumeLayout(False)
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel49.ResumeLayout(False)
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picpanel50.ResumeLayout(False)
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Timer247 As System.Windows.Forms.Timer
    Friend WithEvents CoverPageMediaPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents picpanel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel13 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel14 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel15 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel16 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel17 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel18 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel19 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel20 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel21 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel22 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel23 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel24 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel25 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel26 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel27 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel28 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel29 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel30 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel31 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel32 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel33 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel34 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel35 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel36 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel37 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel38 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel39 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel40 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel41 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel42 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel43 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel44 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel45 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel46 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel47 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel48 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel49 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents picpanel50 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents Panel115 As System.Windows.Forms.Panel
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    Friend WithEvents Panel120 As System.Windows.Forms.Panel
    Friend WithEvents Panel121 As System.Windows.Forms.Panel
    Friend WithEvents Panel123 As System.Windows.Forms.Panel
    Friend WithEvents Panel124 As System.Windows.Forms.Panel
    Friend WithEvents Panel125 As System.Windows.Forms.Panel
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents Panel128 As System.Windows.Forms.Panel
    Friend WithEvents Panel129 As System.Windows.Forms.Panel
    Friend WithEvents Panel130 As System.Windows.Forms.Panel
    Friend WithEvents Panel131 As System.Windows.Forms.Panel
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Panel135 As System.Windows.Forms.Panel
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Panel138 As System.Windows.Forms.Panel
    Friend WithEvents Panel139 As System.Windows.Forms.Panel
    Friend WithEvents Panel140 As System.Windows.Forms.Panel
    Friend WithEvents Panel141 As System.Windows.Forms.Panel
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents Panel144 As System.Windows.Forms.Panel
    Friend WithEvents Panel145 As System.Windows.Forms.Panel
    Friend WithEvents Panel146 As System.Windows.Forms.Panel
    Friend WithEvents Panel148 As System.Windows.Forms.Panel
    Friend WithEvents Panel149 As System.Windows.Forms.Panel
    Friend WithEvents Panel150 As System.Windows.Forms.Panel
    Friend WithEvents Panel151 As System.Windows.Forms.Panel
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents Panel155 As System.Windows.Forms.Panel
    Friend WithEvents Panel156 As System.Windows.Forms.Panel
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Panel159 As System.Windows.Forms.Panel
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents Panel161 As System.Windows.Forms.Panel
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Panel168 As System.Windows.Forms.Panel
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    Friend WithEvents Panel174 As System.Windows.Forms.Panel
    Friend WithEvents Panel175 As System.Windows.Forms.Panel
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents Panel180 As System.Windows.Forms.Panel
    Friend WithEvents Panel181 As System.Windows.Forms.Panel
    Friend WithEvents Panel183 As System.Windows.Forms.Panel
    Friend WithEvents Panel184 As System.Windows.Forms.Panel
    Friend WithEvents Panel185 As System.Windows.Forms.Panel
    Friend WithEvents Panel186 As System.Windows.Forms.Panel
    Friend WithEvents Panel188 As System.Windows.Forms.Panel
    Friend WithEvents Panel189 As System.Windows.Forms.Panel
    Friend WithEvents Panel190 As System.Windows.Forms.Panel
    Friend WithEvents Panel191 As System.Windows.Forms.Panel
    Friend WithEvents Panel193 As System.Windows.Forms.Panel
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents Panel195 As System.Windows.Forms.Panel
    Friend WithEvents Panel196 As System.Windows.Forms.Panel
    Friend WithEvents Panel198 As System.Windows.Forms.Panel
    Friend WithEvents Panel199 As System.Windows.Forms.Panel
    Friend WithEvents Panel200 As System.Windows.Forms.Panel
    Friend WithEvents Panel201 As System.Windows.Forms.Panel
    Friend WithEvents Panel203 As System.Windows.Forms.Panel
    Friend WithEvents Panel204 As System.Windows.Forms.Panel
    Friend WithEvents Panel205 As System.Windows.Forms.Panel
    Friend WithEvents Panel206 As System.Windows.Forms.Panel
    Friend WithEvents Panel208 As System.Windows.Forms.Panel
    Friend WithEvents Panel209 As System.Windows.Forms.Panel
    Friend WithEvents Panel210 As System.Windows.Forms.Panel
    Friend WithEvents Panel211 As System.Windows.Forms.Panel
    Friend WithEvents Panel213 As System.Windows.Forms.Panel
    Friend WithEvents Panel214 As System.Windows.Forms.Panel
    Friend WithEvents Panel215 As System.Windows.Forms.Panel
    Friend WithEvents Panel216 As System.Windows.Forms.Panel
    Friend WithEvents Panel218 As System.Windows.Forms.Panel
    Friend WithEvents Panel219 As System.Windows.Forms.Panel
    Friend WithEvents Panel220 As System.Windows.Forms.Panel
    Friend WithEvents Panel221 As System.Windows.Forms.Panel
    Friend WithEvents Panel223 As System.Windows.Forms.Panel
    Friend WithEvents Panel224 As System.Windows.Forms.Panel
    Friend WithEvents Panel225 As System.Windows.Forms.Panel
    Friend WithEvents Panel226 As System.Windows.Forms.Panel
    Friend WithEvents Panel228 As System.Windows.Forms.Panel
    Friend WithEvents Panel229 As System.Windows.Forms.Panel
    Friend WithEvents Panel230 As System.Windows.Forms.Panel
    Friend WithEvents Panel231 As System.Windows.Forms.Panel
    Friend WithEvents Panel233 As System.Windows.Forms.Panel
    Friend WithEvents Panel234 As System.Windows.Forms.Panel
    Friend WithEvents Panel235 As System.Windows.Forms.Panel
    Friend WithEvents Panel236 As System.Windows.Forms.Panel
    Friend WithEvents Panel238 As System.Windows.Forms.Panel
    Friend WithEvents Panel239 As System.Windows.Forms.Panel
    Friend WithEvents Panel240 As System.Windows.Forms.Panel
    Friend WithEvents Panel241 As System.Windows.Forms.Panel
    Friend WithEvents Panel243 As System.Windows.Forms.Panel
    Friend WithEvents Panel244 As System.Windows.Forms.Panel
    Friend WithEvents Panel245 As System.Windows.Forms.Panel
    Friend WithEvents Panel246 As System.Windows.Forms.Panel
    Friend WithEvents MovingText1 As System.Windows.Forms.Label
    Friend WithEvents MovingText2 As System.Windows.Forms.Label
    Friend WithEvents MovingText3 As System.Windows.Forms.Label
    Friend WithEvents MovingText4 As System.Windows.Forms.Label
    Friend WithEvents MovingText5 As System.Windows.Forms.Label
    Friend WithEvents MovingText6 As System.Windows.Forms.Label
    Friend WithEvents MovingText7 As System.Windows.Forms.Label
    Friend WithEvents MovingText8 As System.Windows.Forms.Label
    Friend WithEvents MovingText9 As System.Windows.Forms.Label
    Friend WithEvents MovingText10 As System.Windows.Forms.Label
    Friend WithEvents MovingText11 As System.Windows.Forms.Label
    Friend WithEvents MovingText12 As System.Windows.Forms.Label
    Friend WithEvents MovingText13 As System.Windows.Forms.Label
    Friend WithEvents MovingText14 As System.Windows.Forms.Label
    Friend WithEvents MovingText15 As System.Windows.Forms.Label
    Friend WithEvents MovingText16 As System.Windows.Forms.Label
    Friend WithEvents MovingText17 As System.Windows.Forms.Label
    Friend WithEvents MovingText18 As System.Windows.Forms.Label
    Friend WithEvents MovingText19 As System.Windows.Forms.Label
    Friend WithEvents MovingText20 As System.Windows.Forms.Label
    Friend WithEvents MovingText21 As System.Windows.Forms.Label
    Friend WithEvents MovingText22 As System.Windows.Forms.Label
    Friend WithEvents MovingText23 As System.Windows.Forms.Label
    Friend WithEvents MovingText24 As System.Windows.Forms.Label
    Friend WithEvents MovingText25 As System.Windows.Forms.Label
    Friend WithEvents MovingText26 As System.Windows.Forms.Label
    Friend WithEvents MovingText27 As System.Windows.Forms.Label
    Friend WithEvents MovingText28 As System.Windows.Forms.Label
    Friend WithEvents MovingText29 As System.Windows.Forms.Label
    Friend WithEvents MovingText30 As System.Windows.Forms.Label
    Friend WithEvents MovingText31 As System.Windows.Forms.Label
    Friend WithEvents MovingText32 As System.Windows.Forms.Label
    Friend WithEvents MovingText33 As System.Windows.Forms.Label
    Friend WithEvents MovingText34 As System.Windows.Forms.Label
    Friend WithEvents MovingText35 As System.Windows.Forms.Label
    Friend WithEvents MovingText36 As System.Windows.Forms.Label
    Friend WithEvents MovingText37 As System.Windows.Forms.Label
    Friend WithEvents MovingText38 As System.Windows.Forms.Label
    Friend WithEvents MovingText39 As System.Windows.Forms.Label
    Friend WithEvents MovingText40 As System.Windows.Forms.Label
    Friend WithEvents MovingText41 As System.Windows.Forms.Label
    Friend WithEvents MovingText42 As System.Windows.Forms.Label
    Friend WithEvents MovingText43 As System.Windows.Forms.Label
    Friend WithEvents MovingText44 As System.Windows.Forms.Label
    Friend WithEvents MovingText45 As System.Windows.Forms.Label
    Friend WithEvents MovingText46 As System.Windows.Forms.Label
    Friend WithEvents MovingText47 As System.Windows.Forms.Label
    Friend WithEvents MovingText48 As System.Windows.Forms.Label
    Friend WithEvents MovingText49 As System.Windows.Forms.Label
    Friend WithEvents MovingText50 As System.Windows.Forms.Label
    Friend WithEvents CreateRichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents CreateRichTextBox10 As System.Windows.Forms.RichTextBox
End Class
