<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PicturesLinks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PicturesLinks))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.EraseAllLists = New System.Windows.Forms.Button()
        Me.CloseSelector = New System.Windows.Forms.PictureBox()
        Me.SavePelneliaSel4 = New System.Windows.Forms.Button()
        Me.addtoSenderList4 = New System.Windows.Forms.Button()
        Me.LoadSelecFiles4 = New System.Windows.Forms.Button()
        Me.ClearSelecFiles4 = New System.Windows.Forms.Button()
        Me.SavePelneliaSel3 = New System.Windows.Forms.Button()
        Me.addtoSenderList3 = New System.Windows.Forms.Button()
        Me.LoadSelecFiles3 = New System.Windows.Forms.Button()
        Me.ClearSelecFiles3 = New System.Windows.Forms.Button()
        Me.SavePelneliaSel2 = New System.Windows.Forms.Button()
        Me.addtoSenderList2 = New System.Windows.Forms.Button()
        Me.LoadSelecFiles2 = New System.Windows.Forms.Button()
        Me.ClearSelecFiles2 = New System.Windows.Forms.Button()
        Me.SavePelneliaSel = New System.Windows.Forms.Button()
        Me.addtoSenderList = New System.Windows.Forms.Button()
        Me.LoadSelecFiles = New System.Windows.Forms.Button()
        Me.ClearSelecFiles = New System.Windows.Forms.Button()
        Me.PelneliaSelections = New System.Windows.Forms.RadioButton()
        Me.PelneliaSelections2 = New System.Windows.Forms.RadioButton()
        Me.PelneliaSelections3 = New System.Windows.Forms.RadioButton()
        Me.PelneliaSelections4 = New System.Windows.Forms.RadioButton()
        Me.MinimizePC = New System.Windows.Forms.PictureBox()
        Me.DefaultLoadList4 = New System.Windows.Forms.CheckBox()
        Me.DefaultLoadList3 = New System.Windows.Forms.CheckBox()
        Me.DefaultLoadList2 = New System.Windows.Forms.CheckBox()
        Me.DefaultLoadList = New System.Windows.Forms.CheckBox()
        Me.SavedLinks4 = New System.Windows.Forms.TextBox()
        Me.SavedLinks3 = New System.Windows.Forms.TextBox()
        Me.SavedLinks2 = New System.Windows.Forms.TextBox()
        Me.SavedLinks = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CompactSender = New System.Windows.Forms.PictureBox()
        Me.CollageSenderClose = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PicQty1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PicQty2 = New System.Windows.Forms.Label()
        Me.PicQty3 = New System.Windows.Forms.Label()
        Me.PicQty4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog4 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.CloseSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'EraseAllLists
        '
        Me.EraseAllLists.BackColor = System.Drawing.Color.Transparent
        Me.EraseAllLists.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllLists.FlatAppearance.BorderSize = 0
        Me.EraseAllLists.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllLists.Image = My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.EraseAllLists.Location = New System.Drawing.Point(797, 68)
        Me.EraseAllLists.Name = "EraseAllLists"
        Me.EraseAllLists.Size = New System.Drawing.Size(18, 16)
        Me.EraseAllLists.TabIndex = 1935
        Me.ToolTip1.SetToolTip(Me.EraseAllLists, "Pelnelia to Erase all the Picture Selections Lists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar todas las Categorías de l" & _
                "as Selecciones de Fotografías.")
        Me.EraseAllLists.UseVisualStyleBackColor = False
        '
        'CloseSelector
        '
        Me.CloseSelector.BackColor = System.Drawing.Color.Transparent
        Me.CloseSelector.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseSelector.Image = My.Resources.Resources.power_off
        Me.CloseSelector.Location = New System.Drawing.Point(799, 92)
        Me.CloseSelector.Name = "CloseSelector"
        Me.CloseSelector.Size = New System.Drawing.Size(16, 16)
        Me.CloseSelector.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseSelector.TabIndex = 1934
        Me.CloseSelector.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CloseSelector, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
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
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel4, "Pelnelia to Save these Picture Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia" & _
                " para Guardar estos Enlaces de Selecciones de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.addtoSenderList4, "Pelnelia to Erase the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las Selecciones de Fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.addtoSenderList4.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles4, "Pelnelia to Add Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones de Fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles4, "Pelnelia to Change the Pictures Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Título de la Categoría" & _
                " de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ClearSelecFiles4.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel3, "Pelnelia to Save these Picture Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia" & _
                " para Guardar estos Enlaces de Selecciones de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.addtoSenderList3, "Pelnelia to Erase the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las Selecciones de Fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.addtoSenderList3.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles3, "Pelnelia to Add Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones de Fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles3, "Pelnelia to Change the Pictures Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Título de la Categoría" & _
                " de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ClearSelecFiles3.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel2, "Pelnelia to Save these Picture Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia" & _
                " para Guardar estos Enlaces de Selecciones de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.addtoSenderList2, "Pelnelia to Erase the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las Selecciones de Fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.addtoSenderList2.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles2, "Pelnelia to Add Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones de Fotograf" & _
                "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles2, "Pelnelia to Change the Pictures Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Título de la Categoría" & _
                " de Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ClearSelecFiles2.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.SavePelneliaSel, "Pelnelia to Save these Picture Selection Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia" & _
                " para Guardar estos Enlaces de Selecciones de Fotografías.")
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
        Me.ToolTip1.SetToolTip(Me.addtoSenderList, "Pelnelia to Erase the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para borrar las Selecciones de Fotograf" & _
                "ías.")
        Me.addtoSenderList.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles, "Pelnelia to Add Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Añadir Selecciones de Fotograf" & _
                "ías.")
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
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles, "Pelnelia to Change the Pictures Selections Category Title." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar el Título de la Categoría" & _
                " de Fotografías.")
        Me.ClearSelecFiles.UseVisualStyleBackColor = False
        '
        'PelneliaSelections
        '
        Me.PelneliaSelections.AutoSize = True
        Me.PelneliaSelections.BackColor = System.Drawing.Color.Transparent
        Me.PelneliaSelections.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PelneliaSelections.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PelneliaSelections.Location = New System.Drawing.Point(36, 3)
        Me.PelneliaSelections.Name = "PelneliaSelections"
        Me.PelneliaSelections.Size = New System.Drawing.Size(135, 23)
        Me.PelneliaSelections.TabIndex = 1934
        Me.PelneliaSelections.TabStop = True
        Me.PelneliaSelections.Text = "PELNELIA PICTURES 1"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections, "Pelnelia to Load the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotograf" & _
                "ías.")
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
        Me.PelneliaSelections2.Size = New System.Drawing.Size(135, 23)
        Me.PelneliaSelections2.TabIndex = 1941
        Me.PelneliaSelections2.TabStop = True
        Me.PelneliaSelections2.Text = "PELNELIA PICTURES 2"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections2, "Pelnelia to Load the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogra" & _
                "fías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.PelneliaSelections3.Size = New System.Drawing.Size(135, 23)
        Me.PelneliaSelections3.TabIndex = 1948
        Me.PelneliaSelections3.TabStop = True
        Me.PelneliaSelections3.Text = "PELNELIA PICTURES 3"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections3, "Pelnelia to Load the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogra" & _
                "fías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.PelneliaSelections4.Size = New System.Drawing.Size(135, 23)
        Me.PelneliaSelections4.TabIndex = 1955
        Me.PelneliaSelections4.TabStop = True
        Me.PelneliaSelections4.Text = "PELNELIA PICTURES 4"
        Me.ToolTip1.SetToolTip(Me.PelneliaSelections4, "Pelnelia to Load the Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogra" & _
                "fías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PelneliaSelections4.UseVisualStyleBackColor = False
        '
        'MinimizePC
        '
        Me.MinimizePC.BackColor = System.Drawing.Color.Transparent
        Me.MinimizePC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizePC.Image = My.Resources.Resources.minus
        Me.MinimizePC.Location = New System.Drawing.Point(799, 47)
        Me.MinimizePC.Name = "MinimizePC"
        Me.MinimizePC.Size = New System.Drawing.Size(16, 16)
        Me.MinimizePC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimizePC.TabIndex = 1933
        Me.MinimizePC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimizePC, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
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
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList4, "Pelnelia to Load the Picture Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogr" & _
                "afías al Inicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DefaultLoadList4.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList3, "Pelnelia to Load the Picture Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogr" & _
                "afías al Inicio.")
        Me.DefaultLoadList3.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList2, "Pelnelia to Load the Picture Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogr" & _
                "afías al Inicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DefaultLoadList2.UseVisualStyleBackColor = False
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
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList, "Pelnelia to Load the Picture Selections at Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar las Selecciones de Fotogr" & _
                "afías al Inicio." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DefaultLoadList.UseVisualStyleBackColor = False
        '
        'SavedLinks4
        '
        Me.SavedLinks4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks4.Location = New System.Drawing.Point(187, 99)
        Me.SavedLinks4.Name = "SavedLinks4"
        Me.SavedLinks4.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks4.TabIndex = 1954
        Me.ToolTip1.SetToolTip(Me.SavedLinks4, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SavedLinks3
        '
        Me.SavedLinks3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks3.Location = New System.Drawing.Point(187, 67)
        Me.SavedLinks3.Name = "SavedLinks3"
        Me.SavedLinks3.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks3.TabIndex = 1947
        Me.ToolTip1.SetToolTip(Me.SavedLinks3, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SavedLinks2
        '
        Me.SavedLinks2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks2.Location = New System.Drawing.Point(187, 35)
        Me.SavedLinks2.Name = "SavedLinks2"
        Me.SavedLinks2.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks2.TabIndex = 1940
        Me.ToolTip1.SetToolTip(Me.SavedLinks2, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SavedLinks
        '
        Me.SavedLinks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks.Location = New System.Drawing.Point(187, 4)
        Me.SavedLinks.Name = "SavedLinks"
        Me.SavedLinks.Size = New System.Drawing.Size(399, 21)
        Me.SavedLinks.TabIndex = 1933
        Me.ToolTip1.SetToolTip(Me.SavedLinks, "Copy/Paste File Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copiar/Anejar La dirección del Archivo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(785, 149)
        Me.GroupBox1.TabIndex = 1932
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Pelnelia Picture Selections Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Selecciones de Fotografías Pelnelia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PicQty1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PicQty2)
        Me.Panel1.Controls.Add(Me.PicQty3)
        Me.Panel1.Controls.Add(Me.PicQty4)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel1.Location = New System.Drawing.Point(6, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 129)
        Me.Panel1.TabIndex = 1605
        Me.ToolTip1.SetToolTip(Me.Panel1, "Pelnelia Picture Selections Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Selecciones de Fotografías Pelnelia.")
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(393, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 14)
        Me.Label2.TabIndex = 1958
        Me.Label2.Text = "Pictures Quantity:"
        '
        'PicQty1
        '
        Me.PicQty1.AutoSize = True
        Me.PicQty1.BackColor = System.Drawing.Color.Transparent
        Me.PicQty1.ForeColor = System.Drawing.Color.Black
        Me.PicQty1.Location = New System.Drawing.Point(494, 9)
        Me.PicQty1.Name = "PicQty1"
        Me.PicQty1.Size = New System.Drawing.Size(13, 13)
        Me.PicQty1.TabIndex = 1957
        Me.PicQty1.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(393, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 14)
        Me.Label5.TabIndex = 1961
        Me.Label5.Text = "Pictures Quantity:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(393, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 14)
        Me.Label4.TabIndex = 1960
        Me.Label4.Text = "Pictures Quantity:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(393, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 14)
        Me.Label3.TabIndex = 1959
        Me.Label3.Text = "Pictures Quantity:"
        '
        'PicQty2
        '
        Me.PicQty2.AutoSize = True
        Me.PicQty2.BackColor = System.Drawing.Color.Transparent
        Me.PicQty2.ForeColor = System.Drawing.Color.Black
        Me.PicQty2.Location = New System.Drawing.Point(494, 40)
        Me.PicQty2.Name = "PicQty2"
        Me.PicQty2.Size = New System.Drawing.Size(13, 13)
        Me.PicQty2.TabIndex = 1962
        Me.PicQty2.Text = "0"
        '
        'PicQty3
        '
        Me.PicQty3.AutoSize = True
        Me.PicQty3.BackColor = System.Drawing.Color.Transparent
        Me.PicQty3.ForeColor = System.Drawing.Color.Black
        Me.PicQty3.Location = New System.Drawing.Point(494, 72)
        Me.PicQty3.Name = "PicQty3"
        Me.PicQty3.Size = New System.Drawing.Size(13, 13)
        Me.PicQty3.TabIndex = 1963
        Me.PicQty3.Text = "0"
        '
        'PicQty4
        '
        Me.PicQty4.AutoSize = True
        Me.PicQty4.BackColor = System.Drawing.Color.Transparent
        Me.PicQty4.ForeColor = System.Drawing.Color.Black
        Me.PicQty4.Location = New System.Drawing.Point(494, 104)
        Me.PicQty4.Name = "PicQty4"
        Me.PicQty4.Size = New System.Drawing.Size(13, 13)
        Me.PicQty4.TabIndex = 1964
        Me.PicQty4.Text = "0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.SupportMultiDottedExtensions = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "|*.txt"
        Me.SaveFileDialog1.SupportMultiDottedExtensions = True
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "|*.txt"
        Me.SaveFileDialog2.SupportMultiDottedExtensions = True
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.Filter = "|*.txt"
        Me.SaveFileDialog3.SupportMultiDottedExtensions = True
        '
        'SaveFileDialog4
        '
        Me.SaveFileDialog4.Filter = "|*.txt"
        Me.SaveFileDialog4.SupportMultiDottedExtensions = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Multiselect = True
        Me.OpenFileDialog2.SupportMultiDottedExtensions = True
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Multiselect = True
        Me.OpenFileDialog3.SupportMultiDottedExtensions = True
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.Multiselect = True
        Me.OpenFileDialog4.SupportMultiDottedExtensions = True
        '
        'PicturesLinks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(825, 160)
        Me.Controls.Add(Me.EraseAllLists)
        Me.Controls.Add(Me.CloseSelector)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MinimizePC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PicturesLinks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELNELIA PICTURES CATEGORIES"
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CloseSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog4 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents EraseAllLists As System.Windows.Forms.Button
    Friend WithEvents CloseSelector As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SavePelneliaSel4 As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList4 As System.Windows.Forms.Button
    Friend WithEvents SavedLinks4 As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles4 As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles4 As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList4 As System.Windows.Forms.CheckBox
    Friend WithEvents SavePelneliaSel3 As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList3 As System.Windows.Forms.Button
    Friend WithEvents SavedLinks3 As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles3 As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles3 As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList3 As System.Windows.Forms.CheckBox
    Friend WithEvents SavePelneliaSel2 As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList2 As System.Windows.Forms.Button
    Friend WithEvents SavedLinks2 As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles2 As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles2 As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList2 As System.Windows.Forms.CheckBox
    Friend WithEvents SavePelneliaSel As System.Windows.Forms.Button
    Friend WithEvents addtoSenderList As System.Windows.Forms.Button
    Friend WithEvents SavedLinks As System.Windows.Forms.TextBox
    Friend WithEvents LoadSelecFiles As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles As System.Windows.Forms.Button
    Friend WithEvents DefaultLoadList As System.Windows.Forms.CheckBox
    Friend WithEvents CompactSender As System.Windows.Forms.PictureBox
    Friend WithEvents CollageSenderClose As System.Windows.Forms.PictureBox
    Friend WithEvents PelneliaSelections As System.Windows.Forms.RadioButton
    Friend WithEvents PelneliaSelections2 As System.Windows.Forms.RadioButton
    Friend WithEvents PelneliaSelections3 As System.Windows.Forms.RadioButton
    Friend WithEvents PelneliaSelections4 As System.Windows.Forms.RadioButton
    Friend WithEvents MinimizePC As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PicQty1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PicQty2 As System.Windows.Forms.Label
    Friend WithEvents PicQty3 As System.Windows.Forms.Label
    Friend WithEvents PicQty4 As System.Windows.Forms.Label
End Class
