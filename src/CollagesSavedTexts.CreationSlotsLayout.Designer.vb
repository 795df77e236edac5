Partial Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CollagesSavedTexts))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveCreationRbtn10 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn10 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn10 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn7 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn7 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn7 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn6 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn6 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn6 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn9 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn9 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn9 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn3 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn3 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn3 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn8 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn8 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn8 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn5 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn5 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn5 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn2 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn2 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn2 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn4 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn4 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn4 = New System.Windows.Forms.PictureBox()
        Me.SaveCreationRbtn1 = New System.Windows.Forms.PictureBox()
        Me.ResetCreationRbtn1 = New System.Windows.Forms.PictureBox()
        Me.LoadCreationRbtn1 = New System.Windows.Forms.PictureBox()
        Me.MinimzwWidg = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FResizeClose = New System.Windows.Forms.Button()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn7 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn9 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CreationRbtn1 = New System.Windows.Forms.RadioButton()
        CType(Me.SaveCreationRbtn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCreationRbtn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetCreationRbtn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadCreationRbtn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveCreationRbtn10
        '
        Me.SaveCreationRbtn10.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn10.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn10.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn10.Name = "SaveCreationRbtn10"
        Me.SaveCreationRbtn10.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn10.TabIndex = 1942
        Me.SaveCreationRbtn10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn10, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn10
        '
        Me.ResetCreationRbtn10.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn10.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn10.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn10.Name = "ResetCreationRbtn10"
        Me.ResetCreationRbtn10.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn10.TabIndex = 1944
        Me.ResetCreationRbtn10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn10, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn10
        '
        Me.LoadCreationRbtn10.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn10.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn10.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn10.Name = "LoadCreationRbtn10"
        Me.LoadCreationRbtn10.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn10.TabIndex = 1943
        Me.LoadCreationRbtn10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn10, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn7
        '
        Me.SaveCreationRbtn7.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn7.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn7.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn7.Name = "SaveCreationRbtn7"
        Me.SaveCreationRbtn7.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn7.TabIndex = 1942
        Me.SaveCreationRbtn7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn7, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn7
        '
        Me.ResetCreationRbtn7.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn7.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn7.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn7.Name = "ResetCreationRbtn7"
        Me.ResetCreationRbtn7.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn7.TabIndex = 1944
        Me.ResetCreationRbtn7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn7, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn7
        '
        Me.LoadCreationRbtn7.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn7.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn7.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn7.Name = "LoadCreationRbtn7"
        Me.LoadCreationRbtn7.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn7.TabIndex = 1943
        Me.LoadCreationRbtn7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn7, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn6
        '
        Me.SaveCreationRbtn6.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn6.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn6.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn6.Name = "SaveCreationRbtn6"
        Me.SaveCreationRbtn6.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn6.TabIndex = 1942
        Me.SaveCreationRbtn6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn6, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn6
        '
        Me.ResetCreationRbtn6.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn6.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn6.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn6.Name = "ResetCreationRbtn6"
        Me.ResetCreationRbtn6.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn6.TabIndex = 1944
        Me.ResetCreationRbtn6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn6, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn6
        '
        Me.LoadCreationRbtn6.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn6.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn6.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn6.Name = "LoadCreationRbtn6"
        Me.LoadCreationRbtn6.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn6.TabIndex = 1943
        Me.LoadCreationRbtn6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn6, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn9
        '
        Me.SaveCreationRbtn9.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn9.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn9.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn9.Name = "SaveCreationRbtn9"
        Me.SaveCreationRbtn9.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn9.TabIndex = 1942
        Me.SaveCreationRbtn9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn9, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn9
        '
        Me.ResetCreationRbtn9.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn9.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn9.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn9.Name = "ResetCreationRbtn9"
        Me.ResetCreationRbtn9.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn9.TabIndex = 1944
        Me.ResetCreationRbtn9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn9, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn9
        '
        Me.LoadCreationRbtn9.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn9.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn9.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn9.Name = "LoadCreationRbtn9"
        Me.LoadCreationRbtn9.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn9.TabIndex = 1943
        Me.LoadCreationRbtn9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn9, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn3
        '
        Me.SaveCreationRbtn3.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn3.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn3.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn3.Name = "SaveCreationRbtn3"
        Me.SaveCreationRbtn3.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn3.TabIndex = 1942
        Me.SaveCreationRbtn3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn3, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn3
        '
        Me.ResetCreationRbtn3.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn3.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn3.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn3.Name = "ResetCreationRbtn3"
        Me.ResetCreationRbtn3.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn3.TabIndex = 1944
        Me.ResetCreationRbtn3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn3, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn3
        '
        Me.LoadCreationRbtn3.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn3.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn3.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn3.Name = "LoadCreationRbtn3"
        Me.LoadCreationRbtn3.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn3.TabIndex = 1943
        Me.LoadCreationRbtn3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn3, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn8
        '
        Me.SaveCreationRbtn8.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn8.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn8.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn8.Name = "SaveCreationRbtn8"
        Me.SaveCreationRbtn8.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn8.TabIndex = 1942
        Me.SaveCreationRbtn8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn8, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn8
        '
        Me.ResetCreationRbtn8.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn8.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn8.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn8.Name = "ResetCreationRbtn8"
        Me.ResetCreationRbtn8.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn8.TabIndex = 1944
        Me.ResetCreationRbtn8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn8, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn8
        '
        Me.LoadCreationRbtn8.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn8.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn8.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn8.Name = "LoadCreationRbtn8"
        Me.LoadCreationRbtn8.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn8.TabIndex = 1943
        Me.LoadCreationRbtn8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn8, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn5
        '
        Me.SaveCreationRbtn5.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn5.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn5.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn5.Name = "SaveCreationRbtn5"
        Me.SaveCreationRbtn5.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn5.TabIndex = 1942
        Me.SaveCreationRbtn5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn5, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn5
        '
        Me.ResetCreationRbtn5.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn5.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn5.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn5.Name = "ResetCreationRbtn5"
        Me.ResetCreationRbtn5.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn5.TabIndex = 1944
        Me.ResetCreationRbtn5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn5, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn5
        '
        Me.LoadCreationRbtn5.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn5.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn5.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn5.Name = "LoadCreationRbtn5"
        Me.LoadCreationRbtn5.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn5.TabIndex = 1943
        Me.LoadCreationRbtn5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn5, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn2
        '
        Me.SaveCreationRbtn2.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn2.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn2.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn2.Name = "SaveCreationRbtn2"
        Me.SaveCreationRbtn2.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn2.TabIndex = 1942
        Me.SaveCreationRbtn2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn2, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn2
        '
        Me.ResetCreationRbtn2.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn2.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn2.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn2.Name = "ResetCreationRbtn2"
        Me.ResetCreationRbtn2.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn2.TabIndex = 1944
        Me.ResetCreationRbtn2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn2, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn2
        '
        Me.LoadCreationRbtn2.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn2.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn2.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn2.Name = "LoadCreationRbtn2"
        Me.LoadCreationRbtn2.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn2.TabIndex = 1943
        Me.LoadCreationRbtn2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn2, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn4
        '
        Me.SaveCreationRbtn4.BackColor = System.Drawing.Color.Silver
        Me.SaveCreationRbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn4.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn4.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn4.Name = "SaveCreationRbtn4"
        Me.SaveCreationRbtn4.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn4.TabIndex = 1942
        Me.SaveCreationRbtn4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn4, "Save Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Configuraciones del Texto.")
        '
        'ResetCreationRbtn4
        '
        Me.ResetCreationRbtn4.BackColor = System.Drawing.Color.Silver
        Me.ResetCreationRbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn4.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn4.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn4.Name = "ResetCreationRbtn4"
        Me.ResetCreationRbtn4.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn4.TabIndex = 1944
        Me.ResetCreationRbtn4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn4, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto.")
        '
        'LoadCreationRbtn4
        '
        Me.LoadCreationRbtn4.BackColor = System.Drawing.Color.Silver
        Me.LoadCreationRbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn4.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn4.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn4.Name = "LoadCreationRbtn4"
        Me.LoadCreationRbtn4.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn4.TabIndex = 1943
        Me.LoadCreationRbtn4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn4, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto.")
        '
        'SaveCreationRbtn1
        '
        Me.SaveCreationRbtn1.BackColor = System.Drawing.Color.Black
        Me.SaveCreationRbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn1.Image = My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn1.Location = New System.Drawing.Point(101, 17)
        Me.SaveCreationRbtn1.Name = "SaveCreationRbtn1"
        Me.SaveCreationRbtn1.Size = New System.Drawing.Size(12, 12)
        Me.SaveCreationRbtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn1.TabIndex = 1942
        Me.SaveCreationRbtn1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn1, resources.GetString("SaveCreationRbtn1.ToolTip"))
        '
        'ResetCreationRbtn1
        '
        Me.ResetCreationRbtn1.BackColor = System.Drawing.Color.Black
        Me.ResetCreationRbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCreationRbtn1.Image = My.Resources.Resources.page_white_delete
        Me.ResetCreationRbtn1.Location = New System.Drawing.Point(137, 17)
        Me.ResetCreationRbtn1.Name = "ResetCreationRbtn1"
        Me.ResetCreationRbtn1.Size = New System.Drawing.Size(12, 12)
        Me.ResetCreationRbtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResetCreationRbtn1.TabIndex = 1944
        Me.ResetCreationRbtn1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ResetCreationRbtn1, "Reset Text Saved Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear Configuraciones Guardadas" & _
        " del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadCreationRbtn1
        '
        Me.LoadCreationRbtn1.BackColor = System.Drawing.Color.Black
        Me.LoadCreationRbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCreationRbtn1.Image = My.Resources.Resources.application_add
        Me.LoadCreationRbtn1.Location = New System.Drawing.Point(119, 17)
        Me.LoadCreationRbtn1.Name = "LoadCreationRbtn1"
        Me.LoadCreationRbtn1.Size = New System.Drawing.Size(12, 12)
        Me.LoadCreationRbtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadCreationRbtn1.TabIndex = 1943
        Me.LoadCreationRbtn1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadCreationRbtn1, "Load Text Settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Configuraciones del Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MinimzwWidg
        '
        Me.MinimzwWidg.BackColor = System.Drawing.Color.Transparent
        Me.MinimzwWidg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimzwWidg.Image = My.Resources.Resources.minus
        Me.MinimzwWidg.Location = New System.Drawing.Point(77, 488)
        Me.MinimzwWidg.Name = "MinimzwWidg"
        Me.MinimzwWidg.Size = New System.Drawing.Size(12, 10)
        Me.MinimzwWidg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimzwWidg.TabIndex = 1941
        Me.MinimzwWidg.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimzwWidg, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Maroon
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 20)
        Me.Label1.TabIndex = 1920
        Me.Label1.Text = "TEXTS CREATION MENU"
        Me.ToolTip1.SetToolTip(Me.Label1, "Menú Para Guardar Conjuntos de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configuraciones de Collages.")
        '
        'FResizeClose
        '
        Me.FResizeClose.BackColor = System.Drawing.Color.Red
        Me.FResizeClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FResizeClose.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.FResizeClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FResizeClose.ForeColor = System.Drawing.Color.White
        Me.FResizeClose.Location = New System.Drawing.Point(12, 501)
        Me.FResizeClose.Name = "FResizeClose"
        Me.FResizeClose.Size = New System.Drawing.Size(150, 10)
        Me.FResizeClose.TabIndex = 1922
        Me.ToolTip1.SetToolTip(Me.FResizeClose, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        Me.FResizeClose.UseVisualStyleBackColor = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Black
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(1, 501)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(10, 10)
        Me.MesgFont.TabIndex = 1955
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.MesgFont)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.MinimzwWidg)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.FResizeClose)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(167, 515)
        Me.Panel1.TabIndex = 1670
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.SaveCreationRbtn10)
        Me.GroupBox7.Controls.Add(Me.ResetCreationRbtn10)
        Me.GroupBox7.Controls.Add(Me.CreationRbtn10)
        Me.GroupBox7.Controls.Add(Me.LoadCreationRbtn10)
        Me.GroupBox7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox7.Location = New System.Drawing.Point(1, 441)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox7.TabIndex = 1952
        Me.GroupBox7.TabStop = False
        '
        'CreationRbtn10
        '
        Me.CreationRbtn10.AutoSize = True
        Me.CreationRbtn10.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn10.FlatAppearance.BorderSize = 0
        Me.CreationRbtn10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn10.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn10.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn10.Name = "CreationRbtn10"
        Me.CreationRbtn10.Size = New System.Drawing.Size(73, 17)
        Me.CreationRbtn10.TabIndex = 1929
        Me.CreationRbtn10.Text = "Creation X"
        Me.CreationRbtn10.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.SaveCreationRbtn7)
        Me.GroupBox4.Controls.Add(Me.ResetCreationRbtn7)
        Me.GroupBox4.Controls.Add(Me.CreationRbtn7)
        Me.GroupBox4.Controls.Add(Me.LoadCreationRbtn7)
        Me.GroupBox4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Location = New System.Drawing.Point(1, 306)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox4.TabIndex = 1948
        Me.GroupBox4.TabStop = False
        '
        'CreationRbtn7
        '
        Me.CreationRbtn7.AutoSize = True
        Me.CreationRbtn7.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn7.FlatAppearance.BorderSize = 0
        Me.CreationRbtn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn7.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn7.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn7.Name = "CreationRbtn7"
        Me.CreationRbtn7.Size = New System.Drawing.Size(79, 17)
        Me.CreationRbtn7.TabIndex = 1929
        Me.CreationRbtn7.Text = "Creation VII"
        Me.CreationRbtn7.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.SaveCreationRbtn6)
        Me.GroupBox8.Controls.Add(Me.ResetCreationRbtn6)
        Me.GroupBox8.Controls.Add(Me.CreationRbtn6)
        Me.GroupBox8.Controls.Add(Me.LoadCreationRbtn6)
        Me.GroupBox8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox8.Location = New System.Drawing.Point(1, 261)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox8.TabIndex = 1950
        Me.GroupBox8.TabStop = False
        '
        'CreationRbtn6
        '
        Me.CreationRbtn6.AutoSize = True
        Me.CreationRbtn6.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn6.FlatAppearance.BorderSize = 0
        Me.CreationRbtn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn6.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn6.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn6.Name = "CreationRbtn6"
        Me.CreationRbtn6.Size = New System.Drawing.Size(76, 17)
        Me.CreationRbtn6.TabIndex = 1929
        Me.CreationRbtn6.Text = "Creation VI"
        Me.CreationRbtn6.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.SaveCreationRbtn9)
        Me.GroupBox9.Controls.Add(Me.ResetCreationRbtn9)
        Me.GroupBox9.Controls.Add(Me.CreationRbtn9)
        Me.GroupBox9.Controls.Add(Me.LoadCreationRbtn9)
        Me.GroupBox9.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox9.Location = New System.Drawing.Point(1, 396)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox9.TabIndex = 1953
        Me.GroupBox9.TabStop = False
        '
        'CreationRbtn9
        '
        Me.CreationRbtn9.AutoSize = True
        Me.CreationRbtn9.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn9.FlatAppearance.BorderSize = 0
        Me.CreationRbtn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn9.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn9.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn9.Name = "CreationRbtn9"
        Me.CreationRbtn9.Size = New System.Drawing.Size(76, 17)
        Me.CreationRbtn9.TabIndex = 1929
        Me.CreationRbtn9.Text = "Creation IX"
        Me.CreationRbtn9.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.SaveCreationRbtn3)
        Me.GroupBox3.Controls.Add(Me.ResetCreationRbtn3)
        Me.GroupBox3.Controls.Add(Me.CreationRbtn3)
        Me.GroupBox3.Controls.Add(Me.LoadCreationRbtn3)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(1, 126)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox3.TabIndex = 1946
        Me.GroupBox3.TabStop = False
        '
        'CreationRbtn3
        '
        Me.CreationRbtn3.AutoSize = True
        Me.CreationRbtn3.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn3.FlatAppearance.BorderSize = 0
        Me.CreationRbtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn3.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn3.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn3.Name = "CreationRbtn3"
        Me.CreationRbtn3.Size = New System.Drawing.Size(75, 17)
        Me.CreationRbtn3.TabIndex = 1929
        Me.CreationRbtn3.Text = "Creation III"
        Me.CreationRbtn3.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.SaveCreationRbtn8)
        Me.GroupBox10.Controls.Add(Me.ResetCreationRbtn8)
        Me.GroupBox10.Controls.Add(Me.CreationRbtn8)
        Me.GroupBox10.Controls.Add(Me.LoadCreationRbtn8)
        Me.GroupBox10.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox10.Location = New System.Drawing.Point(1, 351)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox10.TabIndex = 1951
        Me.GroupBox10.TabStop = False
        '
        'CreationRbtn8
        '
        Me.CreationRbtn8.AutoSize = True
        Me.CreationRbtn8.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn8.FlatAppearance.BorderSize = 0
        Me.CreationRbtn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn8.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn8.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn8.Name = "CreationRbtn8"
        Me.CreationRbtn8.Size = New System.Drawing.Size(82, 17)
        Me.CreationRbtn8.TabIndex = 1929
        Me.CreationRbtn8.Text = "Creation VIII"
        Me.CreationRbtn8.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.SaveCreationRbtn5)
        Me.GroupBox5.Controls.Add(Me.ResetCreationRbtn5)
        Me.GroupBox5.Controls.Add(Me.CreationRbtn5)
        Me.GroupBox5.Controls.Add(Me.LoadCreationRbtn5)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Location = New System.Drawing.Point(1, 216)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox5.TabIndex = 1949
        Me.GroupBox5.TabStop = False
        '
        'CreationRbtn5
        '
        Me.CreationRbtn5.AutoSize = True
        Me.CreationRbtn5.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn5.FlatAppearance.BorderSize = 0
        Me.CreationRbtn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn5.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn5.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn5.Name = "CreationRbtn5"
        Me.CreationRbtn5.Size = New System.Drawing.Size(73, 17)
        Me.CreationRbtn5.TabIndex = 1929
        Me.CreationRbtn5.Text = "Creation V"
        Me.CreationRbtn5.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.SaveCreationRbtn2)
        Me.GroupBox2.Controls.Add(Me.ResetCreationRbtn2)
        Me.GroupBox2.Controls.Add(Me.CreationRbtn2)
        Me.GroupBox2.Controls.Add(Me.LoadCreationRbtn2)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(1, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox2.TabIndex = 1946
        Me.GroupBox2.TabStop = False
        '
        'CreationRbtn2
        '
        Me.CreationRbtn2.AutoSize = True
        Me.CreationRbtn2.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn2.FlatAppearance.BorderSize = 0
        Me.CreationRbtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn2.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn2.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn2.Name = "CreationRbtn2"
        Me.CreationRbtn2.Size = New System.Drawing.Size(72, 17)
        Me.CreationRbtn2.TabIndex = 1929
        Me.CreationRbtn2.Text = "Creation II"
        Me.CreationRbtn2.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.SaveCreationRbtn4)
        Me.GroupBox6.Controls.Add(Me.ResetCreationRbtn4)
        Me.GroupBox6.Controls.Add(Me.CreationRbtn4)
        Me.GroupBox6.Controls.Add(Me.LoadCreationRbtn4)
        Me.GroupBox6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Location = New System.Drawing.Point(1, 171)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox6.TabIndex = 1947
        Me.GroupBox6.TabStop = False
        '
        'CreationRbtn4
        '
        Me.CreationRbtn4.AutoSize = True
        Me.CreationRbtn4.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn4.FlatAppearance.BorderSize = 0
        Me.CreationRbtn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn4.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn4.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn4.Name = "CreationRbtn4"
        Me.CreationRbtn4.Size = New System.Drawing.Size(76, 17)
        Me.CreationRbtn4.TabIndex = 1929
        Me.CreationRbtn4.Text = "Creation IV"
        Me.CreationRbtn4.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.SaveCreationRbtn1)
        Me.GroupBox1.Controls.Add(Me.ResetCreationRbtn1)
        Me.GroupBox1.Controls.Add(Me.CreationRbtn1)
        Me.GroupBox1.Controls.Add(Me.LoadCreationRbtn1)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(1, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(161, 39)
        Me.GroupBox1.TabIndex = 1945
        Me.GroupBox1.TabStop = False
        '
        'CreationRbtn1
        '
        Me.CreationRbtn1.AutoSize = True
        Me.CreationRbtn1.BackColor = System.Drawing.Color.Black
        Me.CreationRbtn1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CreationRbtn1.FlatAppearance.BorderSize = 0
        Me.CreationRbtn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreationRbtn1.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn1.Location = New System.Drawing.Point(7, 15)
        Me.CreationRbtn1.Name = "CreationRbtn1"
        Me.CreationRbtn1.Size = New System.Drawing.Size(93, 17)
        Me.CreationRbtn1.TabIndex = 1929
        Me.CreationRbtn1.Text = "Creation I ( t1 )"
        Me.CreationRbtn1.UseVisualStyleBackColor = False
        '
        'CollagesSavedTexts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(176, 524)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CollagesSavedTexts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TEXT SCENES"
        Me.ToolTip1.SetToolTip(Me, "Texts Creation Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de la Creación de Textos.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.SaveCreationRbtn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCreationRbtn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetCreationRbtn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadCreationRbtn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
