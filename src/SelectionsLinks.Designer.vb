<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionsLinks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectionsLinks))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SavePelneliaSel4 = New System.Windows.Forms.Button()
        Me.addtoSenderList4 = New System.Windows.Forms.Button()
        Me.SavedLinks4 = New System.Windows.Forms.TextBox()
        Me.LoadSelecFiles4 = New System.Windows.Forms.Button()
        Me.ClearSelecFiles4 = New System.Windows.Forms.Button()
        Me.DefaultLoadList4 = New System.Windows.Forms.CheckBox()
        Me.SavePelneliaSel3 = New System.Windows.Forms.Button()
        Me.addtoSenderList3 = New System.Windows.Forms.Button()
        Me.SavedLinks3 = New System.Windows.Forms.TextBox()
        Me.LoadSelecFiles3 = New System.Windows.Forms.Button()
        Me.ClearSelecFiles3 = New System.Windows.Forms.Button()
        Me.DefaultLoadList3 = New System.Windows.Forms.CheckBox()
        Me.SavePelneliaSel2 = New System.Windows.Forms.Button()
        Me.addtoSenderList2 = New System.Windows.Forms.Button()
        Me.SavedLinks2 = New System.Windows.Forms.TextBox()
        Me.LoadSelecFiles2 = New System.Windows.Forms.Button()
        Me.ClearSelecFiles2 = New System.Windows.Forms.Button()
        Me.DefaultLoadList2 = New System.Windows.Forms.CheckBox()
        Me.SavePelneliaSel = New System.Windows.Forms.Button()
        Me.addtoSenderList = New System.Windows.Forms.Button()
        Me.SavedLinks = New System.Windows.Forms.TextBox()
        Me.LoadSelecFiles = New System.Windows.Forms.Button()
        Me.ClearSelecFiles = New System.Windows.Forms.Button()
        Me.DefaultLoadList = New System.Windows.Forms.CheckBox()
        Me.CompactSender = New System.Windows.Forms.PictureBox()
        Me.CollageSenderClose = New System.Windows.Forms.PictureBox()
        Me.PelneliaSelections = New System.Windows.Forms.RadioButton()
        Me.PelneliaSelections2 = New System.Windows.Forms.RadioButton()
        Me.PelneliaSelections3 = New System.Windows.Forms.RadioButton()
        Me.PelneliaSelections4 = New System.Windows.Forms.RadioButton()
        Me.MinimizePC = New System.Windows.Forms.PictureBox()
        Me.theprocessor = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer2 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer5 = New System.Windows.Forms.CheckBox()
        Me.GFDown = New System.Windows.Forms.PictureBox()
        Me.SelectPlayer4 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer6 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer3 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer7 = New System.Windows.Forms.CheckBox()
        Me.SelectMainPlayer = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer8 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer1 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxc = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxc = New System.Windows.Forms.ListBox()
        Me.GroupBoxb = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxb = New System.Windows.Forms.ListBox()
        Me.GroupBoxA = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxA = New System.Windows.Forms.ListBox()
        Me.SenderGroupBox = New System.Windows.Forms.GroupBox()
        Me.SenderListBox = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CloseSelector = New System.Windows.Forms.PictureBox()
        Me.EraseAllLists = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog4 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel1.SuspendLayout()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GFDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxc.SuspendLayout()
        Me.GroupBoxb.SuspendLayout()
        Me.GroupBoxA.SuspendLayout()
        Me.SenderGroupBox.SuspendLayout()
        CType(Me.CloseSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Panel1.BackgroundImage = My.Resources.Resources.Ph7
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SavePelneliaSel4)
        Me.Panel1.Controls.Add(Me.addtoSenderList4)
        Me.Panel1.Controls.Add(Me.SavedLinks4)
        Me.Panel1.Controls.Add(Me.LoadSelecFiles4)
        Me.Panel1.Controls.Add(Me.ClearSelecFiles4)
        Me.Panel1.Controls.Add(Me.DefaultLoadList4)
        Me.Panel1.Controls.Add(Me.SavePelneliaSel3)
        Me.Panel1.Controls.Add(Me.addtoSenderList3)
        Me.Panel1.Controls.Add(Me.SavedLinks3)
        Me.Panel1.Controls.Add(Me.LoadSelecFiles3)
        Me.Panel1.Controls.Add(Me.ClearSelecFiles3)
        Me.Panel1.Controls.Add(Me.DefaultLoadList3)
        Me.Panel1.Controls.Add(Me.SavePelneliaSel2)
        Me.Panel1.Controls.Add(Me.addtoSenderList2)
        Me.Panel1.Controls.Add(Me.SavedLinks2)
        Me.Panel1.Controls.Add(Me.LoadSelecFiles2)
        Me.Panel1.Controls.Add(Me.ClearSelecFiles2)
        Me.Panel1.Controls.Add(Me.DefaultLoadList2)
        Me.Panel1.Controls.Add(Me.SavePelneliaSel)
        Me.Panel1.Controls.Add(Me.addtoSenderList)
        Me.Panel1.Controls.Add(Me.SavedLinks)
        Me.Panel1.Controls.Add(Me.LoadSelecFiles)
        Me.Panel1.Controls.Add(Me.ClearSelecFiles)
        Me.Panel1.Controls.Add(Me.DefaultLoadList)
        Me.Panel1.Controls.Add(Me.CompactSender)
        Me.Panel1.Controls.Add(Me.CollageSenderClose)
        Me.Panel1.Controls.Add(Me.PelneliaSelections)
        Me.Panel1.Controls.Add(Me.PelneliaSelections2)
        Me.Panel1.Controls.Add(Me.PelneliaSelections3)
        Me.Panel1.Controls.Add(Me.PelneliaSelections4)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel1.Location = New System.Drawing.Point(6, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 129)
        Me.Panel1.TabIndex = 1605
        Me.ToolTip1.SetToolTip(Me.Panel1, "Pelnelia Selections Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Selecciones Pelnelia.")
        '
        'SavePelneliaSel4
        '
        Me.SavePelneliaSel4.BackColor = System.Drawing.Color.Transparent
        Me.SavePelneliaSel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavePelneliaSel4.FlatAppearance.BorderSize = 0
        Me.SavePelneliaSel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavePelneliaSel4.Image = My.Resources.Resources.save
        Me.SavePelneliaSel4.Location = New System.Drawing.Point(715, 99)
        Me.SavePelneliaSel4.Name = "SavePelneliaSel4"
        Me.SavePelneliaSel4.Size = New System.Drawing.Size(22, 20)
        Me.SavePelneliaSel4.TabIndex = 1956
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel4, "Pelnelia to Save these Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia par" & _
                "a Guardar estos Enlaces de Selecciones.")
        Me.SavePelneliaSel4.UseVisualStyleBackColor = False
        '
        'addtoSenderList4
        '
        Me.addtoSenderList4.BackColor = System.Drawing.Color.Transparent
        Me.addtoSenderList4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addtoSenderList4.FlatAppearance.BorderSize = 0
        Me.addtoSenderList4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addtoSenderList4.Image = My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.addtoSenderList4.Location = New System.Drawing.Point(738, 102)
        Me.addtoSenderList4.Name = "addtoSenderList4"
        Me.addtoSenderList4.Size = New System.Drawing.Size(18, 16)
        Me.addtoSenderList4.TabIndex = 1952
        Me.ToolTip1.SetToolTip(Me.addtoSenderList4, "Pelnelia to Erase the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las " & _
                "Selecciones.")
        Me.addtoSenderList4.UseVisualStyleBackColor = False
        '
        'SavedLinks4
        '
        Me.SavedLinks4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks4.Location = New System.Drawing.Point(187, 99)
        Me.SavedLinks4.Name = "SavedLinks4"
        Me.SavedLinks4.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks4.TabIndex = 1954
        Me.ToolTip1.SetToolTip(Me.SavedLinks4, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del " & _
                "Archivo.")
        '
        'LoadSelecFiles4
        '
        Me.LoadSelecFiles4.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles4.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles4.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles4.Location = New System.Drawing.Point(693, 99)
        Me.LoadSelecFiles4.Name = "LoadSelecFiles4"
        Me.LoadSelecFiles4.Size = New System.Drawing.Size(22, 20)
        Me.LoadSelecFiles4.TabIndex = 1950
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles4, "Pelnelia to Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones.")
        Me.LoadSelecFiles4.UseVisualStyleBackColor = False
        '
        'ClearSelecFiles4
        '
        Me.ClearSelecFiles4.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelecFiles4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSelecFiles4.FlatAppearance.BorderSize = 0
        Me.ClearSelecFiles4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearSelecFiles4.Image = My.Resources.Resources.edit
        Me.ClearSelecFiles4.Location = New System.Drawing.Point(8, 98)
        Me.ClearSelecFiles4.Name = "ClearSelecFiles4"
        Me.ClearSelecFiles4.Size = New System.Drawing.Size(22, 20)
        Me.ClearSelecFiles4.TabIndex = 1951
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles4, "Pelnelia to Change the Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Tí" & _
                "tulo de la Categoría de Selecciones.")
        Me.ClearSelecFiles4.UseVisualStyleBackColor = False
        '
        'DefaultLoadList4
        '
        Me.DefaultLoadList4.AutoSize = True
        Me.DefaultLoadList4.BackColor = System.Drawing.Color.Transparent
        Me.DefaultLoadList4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DefaultLoadList4.Location = New System.Drawing.Point(595, 102)
        Me.DefaultLoadList4.Name = "DefaultLoadList4"
        Me.DefaultLoadList4.Size = New System.Drawing.Size(99, 17)
        Me.DefaultLoadList4.TabIndex = 1953
        Me.DefaultLoadList4.Text = "Load at Startup"
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList4, "Pelnelia to Load the Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las S" & _
                "elecciones al Inicio.")
        Me.DefaultLoadList4.UseVisualStyleBackColor = False
        '
        'SavePelneliaSel3
        '
        Me.SavePelneliaSel3.BackColor = System.Drawing.Color.Transparent
        Me.SavePelneliaSel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavePelneliaSel3.FlatAppearance.BorderSize = 0
        Me.SavePelneliaSel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavePelneliaSel3.Image = My.Resources.Resources.save
        Me.SavePelneliaSel3.Location = New System.Drawing.Point(715, 67)
        Me.SavePelneliaSel3.Name = "SavePelneliaSel3"
        Me.SavePelneliaSel3.Size = New System.Drawing.Size(22, 20)
        Me.SavePelneliaSel3.TabIndex = 1949
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel3, "Pelnelia to Save these Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia par" & _
                "a Guardar estos Enlaces de Selecciones.")
        Me.SavePelneliaSel3.UseVisualStyleBackColor = False
        '
        'addtoSenderList3
        '
        Me.addtoSenderList3.BackColor = System.Drawing.Color.Transparent
        Me.addtoSenderList3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addtoSenderList3.FlatAppearance.BorderSize = 0
        Me.addtoSenderList3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addtoSenderList3.Image = My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.addtoSenderList3.Location = New System.Drawing.Point(738, 70)
        Me.addtoSenderList3.Name = "addtoSenderList3"
        Me.addtoSenderList3.Size = New System.Drawing.Size(18, 16)
        Me.addtoSenderList3.TabIndex = 1945
        Me.ToolTip1.SetToolTip(Me.addtoSenderList3, "Pelnelia to Erase the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las " & _
                "Selecciones.")
        Me.addtoSenderList3.UseVisualStyleBackColor = False
        '
        'SavedLinks3
        '
        Me.SavedLinks3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks3.Location = New System.Drawing.Point(187, 67)
        Me.SavedLinks3.Name = "SavedLinks3"
        Me.SavedLinks3.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks3.TabIndex = 1947
        Me.ToolTip1.SetToolTip(Me.SavedLinks3, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del " & _
                "Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadSelecFiles3
        '
        Me.LoadSelecFiles3.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles3.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles3.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles3.Location = New System.Drawing.Point(693, 67)
        Me.LoadSelecFiles3.Name = "LoadSelecFiles3"
        Me.LoadSelecFiles3.Size = New System.Drawing.Size(22, 20)
        Me.LoadSelecFiles3.TabIndex = 1943
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles3, "Pelnelia to Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones.")
        Me.LoadSelecFiles3.UseVisualStyleBackColor = False
        '
        'ClearSelecFiles3
        '
        Me.ClearSelecFiles3.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelecFiles3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSelecFiles3.FlatAppearance.BorderSize = 0
        Me.ClearSelecFiles3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearSelecFiles3.Image = My.Resources.Resources.edit
        Me.ClearSelecFiles3.Location = New System.Drawing.Point(8, 66)
        Me.ClearSelecFiles3.Name = "ClearSelecFiles3"
        Me.ClearSelecFiles3.Size = New System.Drawing.Size(22, 20)
        Me.ClearSelecFiles3.TabIndex = 1944
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles3, "Pelnelia to Change the Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Tí" & _
                "tulo de la Categoría de Selecciones.")
        Me.ClearSelecFiles3.UseVisualStyleBackColor = False
        '
        'DefaultLoadList3
        '
        Me.DefaultLoadList3.AutoSize = True
        Me.DefaultLoadList3.BackColor = System.Drawing.Color.Transparent
        Me.DefaultLoadList3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DefaultLoadList3.Location = New System.Drawing.Point(595, 70)
        Me.DefaultLoadList3.Name = "DefaultLoadList3"
        Me.DefaultLoadList3.Size = New System.Drawing.Size(99, 17)
        Me.DefaultLoadList3.TabIndex = 1946
        Me.DefaultLoadList3.Text = "Load at Startup"
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList3, "Pelnelia to Load the Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las S" & _
                "elecciones al Inicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DefaultLoadList3.UseVisualStyleBackColor = False
        '
        'SavePelneliaSel2
        '
        Me.SavePelneliaSel2.BackColor = System.Drawing.Color.Transparent
        Me.SavePelneliaSel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavePelneliaSel2.FlatAppearance.BorderSize = 0
        Me.SavePelneliaSel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavePelneliaSel2.Image = My.Resources.Resources.save
        Me.SavePelneliaSel2.Location = New System.Drawing.Point(715, 35)
        Me.SavePelneliaSel2.Name = "SavePelneliaSel2"
        Me.SavePelneliaSel2.Size = New System.Drawing.Size(22, 20)
        Me.SavePelneliaSel2.TabIndex = 1942
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel2, "Pelnelia to Save these Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia par" & _
                "a Guardar estos Enlaces de Selecciones.")
        Me.SavePelneliaSel2.UseVisualStyleBackColor = False
        '
        'addtoSenderList2
        '
        Me.addtoSenderList2.BackColor = System.Drawing.Color.Transparent
        Me.addtoSenderList2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addtoSenderList2.FlatAppearance.BorderSize = 0
        Me.addtoSenderList2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addtoSenderList2.Image = My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.addtoSenderList2.Location = New System.Drawing.Point(738, 38)
        Me.addtoSenderList2.Name = "addtoSenderList2"
        Me.addtoSenderList2.Size = New System.Drawing.Size(18, 16)
        Me.addtoSenderList2.TabIndex = 1938
        Me.ToolTip1.SetToolTip(Me.addtoSenderList2, "Pelnelia to Erase the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las " & _
                "Selecciones.")
        Me.addtoSenderList2.UseVisualStyleBackColor = False
        '
        'SavedLinks2
        '
        Me.SavedLinks2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks2.Location = New System.Drawing.Point(187, 35)
        Me.SavedLinks2.Name = "SavedLinks2"
        Me.SavedLinks2.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks2.TabIndex = 1940
        Me.ToolTip1.SetToolTip(Me.SavedLinks2, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del " & _
                "Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadSelecFiles2
        '
        Me.LoadSelecFiles2.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles2.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles2.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles2.Location = New System.Drawing.Point(693, 35)
        Me.LoadSelecFiles2.Name = "LoadSelecFiles2"
        Me.LoadSelecFiles2.Size = New System.Drawing.Size(22, 20)
        Me.LoadSelecFiles2.TabIndex = 1936
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles2, "Pelnelia to Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones.")
        Me.LoadSelecFiles2.UseVisualStyleBackColor = False
        '
        'ClearSelecFiles2
        '
        Me.ClearSelecFiles2.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelecFiles2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSelecFiles2.FlatAppearance.BorderSize = 0
        Me.ClearSelecFiles2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearSelecFiles2.Image = My.Resources.Resources.edit
        Me.ClearSelecFiles2.Location = New System.Drawing.Point(8, 34)
        Me.ClearSelecFiles2.Name = "ClearSelecFiles2"
        Me.ClearSelecFiles2.Size = New System.Drawing.Size(22, 20)
        Me.ClearSelecFiles2.TabIndex = 1937
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles2, "Pelnelia to Change the Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Tí" & _
                "tulo de la Categoría de Selecciones.")
        Me.ClearSelecFiles2.UseVisualStyleBackColor = False
        '
        'DefaultLoadList2
        '
        Me.DefaultLoadList2.AutoSize = True
        Me.DefaultLoadList2.BackColor = System.Drawing.Color.Transparent
        Me.DefaultLoadList2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DefaultLoadList2.Location = New System.Drawing.Point(595, 38)
        Me.DefaultLoadList2.Name = "DefaultLoadList2"
        Me.DefaultLoadList2.Size = New System.Drawing.Size(99, 17)
        Me.DefaultLoadList2.TabIndex = 1939
        Me.DefaultLoadList2.Text = "Load at Startup"
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList2, "Pelnelia to Load the Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las S" & _
                "elecciones al Inicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DefaultLoadList2.UseVisualStyleBackColor = False
        '
        'SavePelneliaSel
        '
        Me.SavePelneliaSel.BackColor = System.Drawing.Color.Transparent
        Me.SavePelneliaSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavePelneliaSel.FlatAppearance.BorderSize = 0
        Me.SavePelneliaSel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavePelneliaSel.Image = My.Resources.Resources.save
        Me.SavePelneliaSel.Location = New System.Drawing.Point(715, 4)
        Me.SavePelneliaSel.Name = "SavePelneliaSel"
        Me.SavePelneliaSel.Size = New System.Drawing.Size(22, 20)
        Me.SavePelneliaSel.TabIndex = 1935
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel, "Pelnelia to Save these Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia par" & _
                "a Guardar estos Enlaces de Selecciones.")
        Me.SavePelneliaSel.UseVisualStyleBackColor = False
        '
        'addtoSenderList
        '
        Me.addtoSenderList.BackColor = System.Drawing.Color.Transparent
        Me.addtoSenderList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addtoSenderList.FlatAppearance.BorderSize = 0
        Me.addtoSenderList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addtoSenderList.Image = My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.addtoSenderList.Location = New System.Drawing.Point(738, 7)
        Me.addtoSenderList.Name = "addtoSenderList"
        Me.addtoSenderList.Size = New System.Drawing.Size(18, 16)
        Me.addtoSenderList.TabIndex = 1930
        Me.ToolTip1.SetToolTip(Me.addtoSenderList, "Pelnelia to Erase the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las " & _
                "Selecciones.")
        Me.addtoSenderList.UseVisualStyleBackColor = False
        '
        'SavedLinks
        '
        Me.SavedLinks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks.Location = New System.Drawing.Point(187, 4)
        Me.SavedLinks.Name = "SavedLinks"
        Me.SavedLinks.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks.TabIndex = 1933
        Me.ToolTip1.SetToolTip(Me.SavedLinks, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del " & _
                "Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadSelecFiles
        '
        Me.LoadSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles.Location = New System.Drawing.Point(693, 4)
        Me.LoadSelecFiles.Name = "LoadSelecFiles"
        Me.LoadSelecFiles.Size = New System.Drawing.Size(22, 20)
        Me.LoadSelecFiles.TabIndex = 1926
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles, "Pelnelia to Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones.")
        Me.LoadSelecFiles.UseVisualStyleBackColor = False
        '
        'ClearSelecFiles
        '
        Me.ClearSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSelecFiles.FlatAppearance.BorderSize = 0
        Me.ClearSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearSelecFiles.Image = My.Resources.Resources.edit
        Me.ClearSelecFiles.Location = New System.Drawing.Point(8, 3)
        Me.ClearSelecFiles.Name = "ClearSelecFiles"
        Me.ClearSelecFiles.Size = New System.Drawing.Size(22, 20)
        Me.ClearSelecFiles.TabIndex = 1927
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles, "Pelnelia to Change the Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Tí" & _
                "tulo de la Categoría de Selecciones.")
        Me.ClearSelecFiles.UseVisualStyleBackColor = False
        '
        'DefaultLoadList
        '
        Me.DefaultLoadList.AutoSize = True
        Me.DefaultLoadList.BackColor = System.Drawing.Color.Transparent
        Me.DefaultLoadList.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DefaultLoadList.Location = New System.Drawing.Point(595, 7)
        Me.DefaultLoadList.Name = "DefaultLoadList"
        Me.DefaultLoadList.Size = New System.Drawing.Size(99, 17)
        Me.DefaultLoadList.TabIndex = 1932
        Me.DefaultLoadList.Text = "Load at Startup"
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList, "Pelnelia to Load the Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las S" & _
                "elecciones al Inicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DefaultLoadList.UseVisualStyleBackColor = False
        '
        'CompactSender
        '
        Me.CompactSender.BackColor = System.Drawing.Color.Transparent
        Me.CompactSender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CompactSender.Image = My.Resources.Resources.arrow_left
        Me.CompactSender.Location = New System.Drawing.Point(848, 7)
        Me.CompactSender.Name = "CompactSender"
        Me.CompactSender.Size = New System.Drawing.Size(16, 16)
        Me.CompactSender.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CompactSender.TabIndex = 1915
        Me.CompactSender.TabStop = False
        '
        'CollageSenderClose
        '
        Me.CollageSenderClose.BackColor = System.Drawing.Color.Transparent
        Me.CollageSenderClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSenderClose.Image = My.Resources.Resources.power_off
        Me.CollageSenderClose.Location = New System.Drawing.Point(848, 29)
        Me.CollageSenderClose.Name = "CollageSenderClose"
        Me.CollageSenderClose.Size = New System.Drawing.Size(16, 16)
        Me.CollageSenderClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageSenderClose.TabIndex = 1912
        Me.CollageSenderClose.TabStop = False
        '
        'PelneliaSelections
        '
        Me.PelneliaSelections.AutoSize = True
        Me.PelneliaSelections.BackColor = System.Drawing.Color.Transparent
        Me.PelneliaSelections.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PelneliaSelections.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PelneliaSelections.Location = New System.Drawing.Point(36, 3)
        Me.PelneliaSelections.Name = "PelneliaSelections"
        Me.PelneliaSelections.Size = New System.Drawing.Size(151, 23)
        Me.PelneliaSelections.TabIndex = 1934
        Me.PelneliaSelections.TabStop = True
        Me.PelneliaSelections.Text = "PELNELIA SELECTIONS 1"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections, "Pelnelia to Load the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Se" & _
                "lecciones.")
        Me.PelneliaSelections.UseVisualStyleBackColor = False
        '
        'PelneliaSelections2
        '
        Me.PelneliaSelections2.AutoSize = True
        Me.PelneliaSelections2.BackColor = System.Drawing.Color.Transparent
        Me.PelneliaSelections2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PelneliaSelections2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PelneliaSelections2.Location = New System.Drawing.Point(36, 34)
        Me.PelneliaSelections2.Name = "PelneliaSelections2"
        Me.PelneliaSelections2.Size = New System.Drawing.Size(151, 23)
        Me.PelneliaSelections2.TabIndex = 1941
        Me.PelneliaSelections2.TabStop = True
        Me.PelneliaSelections2.Text = "PELNELIA SELECTIONS 2"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections2, "Pelnelia to Load the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Se" & _
                "lecciones.")
        Me.PelneliaSelections2.UseVisualStyleBackColor = False
        '
        'PelneliaSelections3
        '
        Me.PelneliaSelections3.AutoSize = True
        Me.PelneliaSelections3.BackColor = System.Drawing.Color.Transparent
        Me.PelneliaSelections3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PelneliaSelections3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PelneliaSelections3.Location = New System.Drawing.Point(36, 66)
        Me.PelneliaSelections3.Name = "PelneliaSelections3"
        Me.PelneliaSelections3.Size = New System.Drawing.Size(151, 23)
        Me.PelneliaSelections3.TabIndex = 1948
        Me.PelneliaSelections3.TabStop = True
        Me.PelneliaSelections3.Text = "PELNELIA SELECTIONS 3"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections3, "Pelnelia to Load the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Se" & _
                "lecciones.")
        Me.PelneliaSelections3.UseVisualStyleBackColor = False
        '
        'PelneliaSelections4
        '
        Me.PelneliaSelections4.AutoSize = True
        Me.PelneliaSelections4.BackColor = System.Drawing.Color.Transparent
        Me.PelneliaSelections4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PelneliaSelections4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PelneliaSelections4.Location = New System.Drawing.Point(36, 98)
        Me.PelneliaSelections4.Name = "PelneliaSelections4"
        Me.PelneliaSelections4.Size = New System.Drawing.Size(151, 23)
        Me.PelneliaSelections4.TabIndex = 1955
        Me.PelneliaSelections4.TabStop = True
        Me.PelneliaSelections4.Text = "PELNELIA SELECTIONS 4"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections4, "Pelnelia to Load the Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Se" & _
                "lecciones.")
        Me.PelneliaSelections4.UseVisualStyleBackColor = False
        '
        'MinimizePC
        '
        Me.MinimizePC.BackColor = System.Drawing.Color.Transparent
        Me.MinimizePC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizePC.Image = My.Resources.Resources.minus
        Me.MinimizePC.Location = New System.Drawing.Point(799, 49)
        Me.MinimizePC.Name = "MinimizePC"
        Me.MinimizePC.Size = New System.Drawing.Size(16, 16)
        Me.MinimizePC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimizePC.TabIndex = 1914
        Me.MinimizePC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimizePC, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'theprocessor
        '
        Me.theprocessor.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.theprocessor.AutoSize = True
        Me.theprocessor.BackColor = System.Drawing.Color.Transparent
        Me.theprocessor.Checked = True
        Me.theprocessor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.theprocessor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.theprocessor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theprocessor.ForeColor = System.Drawing.Color.Black
        Me.theprocessor.Location = New System.Drawing.Point(825, 123)
        Me.theprocessor.Name = "theprocessor"
        Me.theprocessor.Size = New System.Drawing.Size(117, 17)
        Me.theprocessor.TabIndex = 1918
        Me.theprocessor.Text = "Load Selections Link"
        Me.theprocessor.UseVisualStyleBackColor = False
        '
        'SelectPlayer2
        '
        Me.SelectPlayer2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer2.AutoSize = True
        Me.SelectPlayer2.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer2.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer2.Location = New System.Drawing.Point(825, 192)
        Me.SelectPlayer2.Name = "SelectPlayer2"
        Me.SelectPlayer2.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer2.TabIndex = 3
        Me.SelectPlayer2.Text = "Player 2"
        Me.SelectPlayer2.UseVisualStyleBackColor = False
        '
        'SelectPlayer5
        '
        Me.SelectPlayer5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer5.AutoSize = True
        Me.SelectPlayer5.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer5.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer5.Location = New System.Drawing.Point(825, 261)
        Me.SelectPlayer5.Name = "SelectPlayer5"
        Me.SelectPlayer5.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer5.TabIndex = 6
        Me.SelectPlayer5.Text = "Player 5"
        Me.SelectPlayer5.UseVisualStyleBackColor = False
        '
        'GFDown
        '
        Me.GFDown.BackColor = System.Drawing.Color.Transparent
        Me.GFDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GFDown.Image = My.Resources.Resources.application_put
        Me.GFDown.Location = New System.Drawing.Point(825, 286)
        Me.GFDown.Name = "GFDown"
        Me.GFDown.Size = New System.Drawing.Size(16, 16)
        Me.GFDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GFDown.TabIndex = 1911
        Me.GFDown.TabStop = False
        '
        'SelectPlayer4
        '
        Me.SelectPlayer4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer4.AutoSize = True
        Me.SelectPlayer4.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer4.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer4.Location = New System.Drawing.Point(825, 238)
        Me.SelectPlayer4.Name = "SelectPlayer4"
        Me.SelectPlayer4.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer4.TabIndex = 5
        Me.SelectPlayer4.Text = "Player 4"
        Me.SelectPlayer4.UseVisualStyleBackColor = False
        '
        'SelectPlayer6
        '
        Me.SelectPlayer6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer6.AutoSize = True
        Me.SelectPlayer6.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer6.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer6.Location = New System.Drawing.Point(825, 284)
        Me.SelectPlayer6.Name = "SelectPlayer6"
        Me.SelectPlayer6.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer6.TabIndex = 7
        Me.SelectPlayer6.Text = "Player 6"
        Me.SelectPlayer6.UseVisualStyleBackColor = False
        '
        'SelectPlayer3
        '
        Me.SelectPlayer3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer3.AutoSize = True
        Me.SelectPlayer3.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer3.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer3.Location = New System.Drawing.Point(825, 215)
        Me.SelectPlayer3.Name = "SelectPlayer3"
        Me.SelectPlayer3.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer3.TabIndex = 4
        Me.SelectPlayer3.Text = "Player 3"
        Me.SelectPlayer3.UseVisualStyleBackColor = False
        '
        'SelectPlayer7
        '
        Me.SelectPlayer7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer7.AutoSize = True
        Me.SelectPlayer7.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer7.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer7.Location = New System.Drawing.Point(825, 307)
        Me.SelectPlayer7.Name = "SelectPlayer7"
        Me.SelectPlayer7.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer7.TabIndex = 8
        Me.SelectPlayer7.Text = "Player 7"
        Me.SelectPlayer7.UseVisualStyleBackColor = False
        '
        'SelectMainPlayer
        '
        Me.SelectMainPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectMainPlayer.AutoSize = True
        Me.SelectMainPlayer.BackColor = System.Drawing.Color.Transparent
        Me.SelectMainPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMainPlayer.ForeColor = System.Drawing.Color.Black
        Me.SelectMainPlayer.Location = New System.Drawing.Point(825, 146)
        Me.SelectMainPlayer.Name = "SelectMainPlayer"
        Me.SelectMainPlayer.Size = New System.Drawing.Size(103, 17)
        Me.SelectMainPlayer.TabIndex = 10
        Me.SelectMainPlayer.Text = "Controller Player"
        Me.SelectMainPlayer.UseVisualStyleBackColor = False
        '
        'SelectPlayer8
        '
        Me.SelectPlayer8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer8.AutoSize = True
        Me.SelectPlayer8.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer8.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer8.Location = New System.Drawing.Point(825, 330)
        Me.SelectPlayer8.Name = "SelectPlayer8"
        Me.SelectPlayer8.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer8.TabIndex = 9
        Me.SelectPlayer8.Text = "Player 8"
        Me.SelectPlayer8.UseVisualStyleBackColor = False
        '
        'SelectPlayer1
        '
        Me.SelectPlayer1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer1.AutoSize = True
        Me.SelectPlayer1.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer1.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer1.Location = New System.Drawing.Point(825, 169)
        Me.SelectPlayer1.Name = "SelectPlayer1"
        Me.SelectPlayer1.Size = New System.Drawing.Size(103, 17)
        Me.SelectPlayer1.TabIndex = 2
        Me.SelectPlayer1.Text = "PELNELIA SELECTIONS I"
        Me.SelectPlayer1.UseVisualStyleBackColor = False
        '
        'GroupBoxc
        '
        Me.GroupBoxc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBoxc.Controls.Add(Me.SenderGroupBoxc)
        Me.GroupBoxc.ForeColor = System.Drawing.Color.White
        Me.GroupBoxc.Location = New System.Drawing.Point(248, 267)
        Me.GroupBoxc.Name = "GroupBoxc"
        Me.GroupBoxc.Size = New System.Drawing.Size(55, 145)
        Me.GroupBoxc.TabIndex = 1678
        Me.GroupBoxc.TabStop = False
        Me.GroupBoxc.Text = "List 4"
        '
        'SenderGroupBoxc
        '
        Me.SenderGroupBoxc.AllowDrop = True
        Me.SenderGroupBoxc.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxc.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxc.FormattingEnabled = True
        Me.SenderGroupBoxc.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxc.Name = "SenderGroupBoxc"
        Me.SenderGroupBoxc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxc.Size = New System.Drawing.Size(49, 126)
        Me.SenderGroupBoxc.TabIndex = 1627
        '
        'GroupBoxb
        '
        Me.GroupBoxb.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBoxb.Controls.Add(Me.SenderGroupBoxb)
        Me.GroupBoxb.ForeColor = System.Drawing.Color.White
        Me.GroupBoxb.Location = New System.Drawing.Point(169, 267)
        Me.GroupBoxb.Name = "GroupBoxb"
        Me.GroupBoxb.Size = New System.Drawing.Size(55, 145)
        Me.GroupBoxb.TabIndex = 1679
        Me.GroupBoxb.TabStop = False
        Me.GroupBoxb.Text = "List 3"
        '
        'SenderGroupBoxb
        '
        Me.SenderGroupBoxb.AllowDrop = True
        Me.SenderGroupBoxb.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxb.FormattingEnabled = True
        Me.SenderGroupBoxb.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxb.Name = "SenderGroupBoxb"
        Me.SenderGroupBoxb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxb.Size = New System.Drawing.Size(49, 126)
        Me.SenderGroupBoxb.TabIndex = 1627
        '
        'GroupBoxA
        '
        Me.GroupBoxA.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBoxA.Controls.Add(Me.SenderGroupBoxA)
        Me.GroupBoxA.ForeColor = System.Drawing.Color.White
        Me.GroupBoxA.Location = New System.Drawing.Point(90, 267)
        Me.GroupBoxA.Name = "GroupBoxA"
        Me.GroupBoxA.Size = New System.Drawing.Size(55, 145)
        Me.GroupBoxA.TabIndex = 1675
        Me.GroupBoxA.TabStop = False
        Me.GroupBoxA.Text = "List 2"
        '
        'SenderGroupBoxA
        '
        Me.SenderGroupBoxA.AllowDrop = True
        Me.SenderGroupBoxA.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxA.FormattingEnabled = True
        Me.SenderGroupBoxA.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxA.Name = "SenderGroupBoxA"
        Me.SenderGroupBoxA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxA.Size = New System.Drawing.Size(49, 126)
        Me.SenderGroupBoxA.TabIndex = 1627
        '
        'SenderGroupBox
        '
        Me.SenderGroupBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SenderGroupBox.BackColor = System.Drawing.Color.Black
        Me.SenderGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SenderGroupBox.Controls.Add(Me.SenderListBox)
        Me.SenderGroupBox.ForeColor = System.Drawing.Color.White
        Me.SenderGroupBox.Location = New System.Drawing.Point(11, 267)
        Me.SenderGroupBox.Name = "SenderGroupBox"
        Me.SenderGroupBox.Size = New System.Drawing.Size(56, 145)
        Me.SenderGroupBox.TabIndex = 1674
        Me.SenderGroupBox.TabStop = False
        Me.SenderGroupBox.Text = "List 1"
        '
        'SenderListBox
        '
        Me.SenderListBox.AllowDrop = True
        Me.SenderListBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderListBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderListBox.FormattingEnabled = True
        Me.SenderListBox.Location = New System.Drawing.Point(3, 16)
        Me.SenderListBox.Name = "SenderListBox"
        Me.SenderListBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderListBox.Size = New System.Drawing.Size(50, 126)
        Me.SenderListBox.TabIndex = 1627
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'CloseSelector
        '
        Me.CloseSelector.BackColor = System.Drawing.Color.Transparent
        Me.CloseSelector.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseSelector.Image = My.Resources.Resources.power_off
        Me.CloseSelector.Location = New System.Drawing.Point(799, 94)
        Me.CloseSelector.Name = "CloseSelector"
        Me.CloseSelector.Size = New System.Drawing.Size(16, 16)
        Me.CloseSelector.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseSelector.TabIndex = 1919
        Me.CloseSelector.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CloseSelector, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        '
        'EraseAllLists
        '
        Me.EraseAllLists.BackColor = System.Drawing.Color.Transparent
        Me.EraseAllLists.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllLists.FlatAppearance.BorderSize = 0
        Me.EraseAllLists.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllLists.Image = My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.EraseAllLists.Location = New System.Drawing.Point(797, 70)
        Me.EraseAllLists.Name = "EraseAllLists"
        Me.EraseAllLists.Size = New System.Drawing.Size(18, 16)
        Me.EraseAllLists.TabIndex = 1931
        Me.ToolTip1.SetToolTip(Me.EraseAllLists, "Pelnelia to Erase all the Selections Lists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar todas l" & _
                "as Categorías de las Selecciones.")
        Me.EraseAllLists.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(785, 149)
        Me.GroupBox1.TabIndex = 1684
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Pelnelia Selections Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Selecciones Pelnelia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "|*.txt"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "|*.txt"
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.Filter = "|*.txt"
        '
        'SaveFileDialog4
        '
        Me.SaveFileDialog4.Filter = "|*.txt"
        '
        'SelectionsLinks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(825, 160)
        Me.Controls.Add(Me.EraseAllLists)
        Me.Controls.Add(Me.CloseSelector)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxc)
        Me.Controls.Add(Me.GroupBoxb)
        Me.Controls.Add(Me.theprocessor)
        Me.Controls.Add(Me.GFDown)
        Me.Controls.Add(Me.SelectPlayer5)
        Me.Controls.Add(Me.SelectPlayer2)
        Me.Controls.Add(Me.GroupBoxA)
        Me.Controls.Add(Me.SelectPlayer7)
        Me.Controls.Add(Me.SelectPlayer8)
        Me.Controls.Add(Me.SelectPlayer6)
        Me.Controls.Add(Me.SelectMainPlayer)
        Me.Controls.Add(Me.SenderGroupBox)
        Me.Controls.Add(Me.SelectPlayer4)
        Me.Controls.Add(Me.SelectPlayer1)
        Me.Controls.Add(Me.SelectPlayer3)
        Me.Controls.Add(Me.MinimizePC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "SelectionsLinks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELNELIA SELECTIONS CATEGORIES"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GFDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxc.ResumeLayout(False)
        Me.GroupBoxb.ResumeLayout(False)
        Me.GroupBoxA.ResumeLayout(False)
        Me.SenderGroupBox.ResumeLayout(False)
        CType(Me.CloseSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents addtoSenderList As System.Windows.Forms.Button
    Friend WithEvents LoadSelecFiles As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles As System.Windows.Forms.Button
    Friend WithEvents theprocessor As System.Windows.Forms.CheckBox
    Friend WithEvents CompactSender As System.Windows.Forms.PictureBox
    Friend WithEvents CollageSenderClose As System.Windows.Forms.PictureBox
    Friend WithEvents SelectPlayer2 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPlayer5 As System.Windows.Forms.CheckBox
    Friend WithEvents GFDown As System.Windows.Forms.PictureBox
    Friend WithEvents MinimizePC As System.Windows.Forms.PictureBox
    Friend WithEvents SelectPlayer4 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPlayer6 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPlayer3 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPlayer7 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectMainPlayer As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPlayer8 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectPlayer1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxc As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxc As System.Windows.Forms.ListBox
    Friend WithEvents GroupBoxb As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxb As System.Windows.Forms.ListBox
    Friend WithEvents GroupBoxA As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxA As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SenderListBox As System.Windows.Forms.ListBox
    Friend WithEvents PelneliaSelections As System.Windows.Forms.RadioButton
    Friend WithEvents SavedLinks As System.Windows.Forms.TextBox
    Friend WithEvents DefaultLoadList As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SavePelneliaSel As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SavePelneliaSel4 As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList4 As System.Windows.Forms.Button
    Friend WithEvents PelneliaSelections4 As System.Windows.Forms.RadioButton
    Friend WithEvents SavedLinks4 As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles4 As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles4 As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList4 As System.Windows.Forms.CheckBox
    Friend WithEvents SavePelneliaSel3 As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList3 As System.Windows.Forms.Button
    Friend WithEvents PelneliaSelections3 As System.Windows.Forms.RadioButton
    Friend WithEvents SavedLinks3 As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles3 As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles3 As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList3 As System.Windows.Forms.CheckBox
    Friend WithEvents SavePelneliaSel2 As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList2 As System.Windows.Forms.Button
    Friend WithEvents PelneliaSelections2 As System.Windows.Forms.RadioButton
    Friend WithEvents SavedLinks2 As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles2 As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles2 As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CloseSelector As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog4 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents EraseAllLists As System.Windows.Forms.Button
End Class
