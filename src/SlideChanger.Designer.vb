<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SlideChanger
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SlideChanger))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ViewAllSlides = New System.Windows.Forms.CheckBox()
        Me.Label958 = New System.Windows.Forms.Label()
        Me.Slide11 = New System.Windows.Forms.CheckBox()
        Me.Slide14 = New System.Windows.Forms.CheckBox()
        Me.Slide13 = New System.Windows.Forms.CheckBox()
        Me.Slide15 = New System.Windows.Forms.CheckBox()
        Me.Slide12 = New System.Windows.Forms.CheckBox()
        Me.Slide16 = New System.Windows.Forms.CheckBox()
        Me.Slide9 = New System.Windows.Forms.CheckBox()
        Me.CollageSenderClose = New System.Windows.Forms.PictureBox()
        Me.Slide4 = New System.Windows.Forms.CheckBox()
        Me.Slide10 = New System.Windows.Forms.CheckBox()
        Me.MinimizePC = New System.Windows.Forms.PictureBox()
        Me.Slide3 = New System.Windows.Forms.CheckBox()
        Me.Slide5 = New System.Windows.Forms.CheckBox()
        Me.Slide2 = New System.Windows.Forms.CheckBox()
        Me.Slide6 = New System.Windows.Forms.CheckBox()
        Me.Slide8 = New System.Windows.Forms.CheckBox()
        Me.Slide7 = New System.Windows.Forms.CheckBox()
        Me.CoverSlide = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.Ph7
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ViewAllSlides)
        Me.Panel1.Controls.Add(Me.Label958)
        Me.Panel1.Controls.Add(Me.Slide11)
        Me.Panel1.Controls.Add(Me.Slide14)
        Me.Panel1.Controls.Add(Me.Slide13)
        Me.Panel1.Controls.Add(Me.Slide15)
        Me.Panel1.Controls.Add(Me.Slide12)
        Me.Panel1.Controls.Add(Me.Slide16)
        Me.Panel1.Controls.Add(Me.Slide9)
        Me.Panel1.Controls.Add(Me.CollageSenderClose)
        Me.Panel1.Controls.Add(Me.Slide4)
        Me.Panel1.Controls.Add(Me.Slide10)
        Me.Panel1.Controls.Add(Me.MinimizePC)
        Me.Panel1.Controls.Add(Me.Slide3)
        Me.Panel1.Controls.Add(Me.Slide5)
        Me.Panel1.Controls.Add(Me.Slide2)
        Me.Panel1.Controls.Add(Me.Slide6)
        Me.Panel1.Controls.Add(Me.Slide8)
        Me.Panel1.Controls.Add(Me.Slide7)
        Me.Panel1.Controls.Add(Me.CoverSlide)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel1.Location = New System.Drawing.Point(2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 52)
        Me.Panel1.TabIndex = 1605
        '
        'ViewAllSlides
        '
        Me.ViewAllSlides.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ViewAllSlides.AutoSize = True
        Me.ViewAllSlides.BackColor = System.Drawing.Color.Transparent
        Me.ViewAllSlides.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ViewAllSlides.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewAllSlides.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAllSlides.ForeColor = System.Drawing.Color.Maroon
        Me.ViewAllSlides.Location = New System.Drawing.Point(651, 16)
        Me.ViewAllSlides.Name = "ViewAllSlides"
        Me.ViewAllSlides.Size = New System.Drawing.Size(65, 17)
        Me.ViewAllSlides.TabIndex = 1924
        Me.ViewAllSlides.Text = "All Slides"
        Me.ToolTip1.SetToolTip(Me.ViewAllSlides, "View the Cover Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva de Portada.")
        Me.ViewAllSlides.UseVisualStyleBackColor = False
        '
        'Label958
        '
        Me.Label958.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label958.AutoSize = True
        Me.Label958.BackColor = System.Drawing.Color.Transparent
        Me.Label958.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label958.ForeColor = System.Drawing.Color.White
        Me.Label958.Location = New System.Drawing.Point(34, 18)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(64, 13)
        Me.Label958.TabIndex = 1923
        Me.Label958.Text = "Select Slide:"
        Me.ToolTip1.SetToolTip(Me.Label958, "Seleccionar Diapositiva.")
        '
        'Slide11
        '
        Me.Slide11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide11.AutoSize = True
        Me.Slide11.BackColor = System.Drawing.Color.Transparent
        Me.Slide11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide11.ForeColor = System.Drawing.Color.Maroon
        Me.Slide11.Location = New System.Drawing.Point(428, 7)
        Me.Slide11.Name = "Slide11"
        Me.Slide11.Size = New System.Drawing.Size(60, 17)
        Me.Slide11.TabIndex = 1916
        Me.Slide11.Text = "Slide 11"
        Me.ToolTip1.SetToolTip(Me.Slide11, "View Slide 11." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 11.")
        Me.Slide11.UseVisualStyleBackColor = False
        '
        'Slide14
        '
        Me.Slide14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide14.AutoSize = True
        Me.Slide14.BackColor = System.Drawing.Color.Transparent
        Me.Slide14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide14.ForeColor = System.Drawing.Color.Maroon
        Me.Slide14.Location = New System.Drawing.Point(515, 26)
        Me.Slide14.Name = "Slide14"
        Me.Slide14.Size = New System.Drawing.Size(60, 17)
        Me.Slide14.TabIndex = 1919
        Me.Slide14.Text = "Slide 14"
        Me.ToolTip1.SetToolTip(Me.Slide14, "View Slide 14." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 14.")
        Me.Slide14.UseVisualStyleBackColor = False
        '
        'Slide13
        '
        Me.Slide13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide13.AutoSize = True
        Me.Slide13.BackColor = System.Drawing.Color.Transparent
        Me.Slide13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide13.ForeColor = System.Drawing.Color.Maroon
        Me.Slide13.Location = New System.Drawing.Point(495, 7)
        Me.Slide13.Name = "Slide13"
        Me.Slide13.Size = New System.Drawing.Size(60, 17)
        Me.Slide13.TabIndex = 1918
        Me.Slide13.Text = "Slide 13"
        Me.ToolTip1.SetToolTip(Me.Slide13, "View Slide 13." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 13.")
        Me.Slide13.UseVisualStyleBackColor = False
        '
        'Slide15
        '
        Me.Slide15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide15.AutoSize = True
        Me.Slide15.BackColor = System.Drawing.Color.Transparent
        Me.Slide15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide15.ForeColor = System.Drawing.Color.Maroon
        Me.Slide15.Location = New System.Drawing.Point(560, 7)
        Me.Slide15.Name = "Slide15"
        Me.Slide15.Size = New System.Drawing.Size(60, 17)
        Me.Slide15.TabIndex = 1920
        Me.Slide15.Text = "Slide 15"
        Me.ToolTip1.SetToolTip(Me.Slide15, "View Slide 15." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 15.")
        Me.Slide15.UseVisualStyleBackColor = False
        '
        'Slide12
        '
        Me.Slide12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide12.AutoSize = True
        Me.Slide12.BackColor = System.Drawing.Color.Transparent
        Me.Slide12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide12.ForeColor = System.Drawing.Color.Maroon
        Me.Slide12.Location = New System.Drawing.Point(452, 26)
        Me.Slide12.Name = "Slide12"
        Me.Slide12.Size = New System.Drawing.Size(60, 17)
        Me.Slide12.TabIndex = 1917
        Me.Slide12.Text = "Slide 12"
        Me.ToolTip1.SetToolTip(Me.Slide12, "View Slide 12." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 12.")
        Me.Slide12.UseVisualStyleBackColor = False
        '
        'Slide16
        '
        Me.Slide16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide16.AutoSize = True
        Me.Slide16.BackColor = System.Drawing.Color.Transparent
        Me.Slide16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide16.ForeColor = System.Drawing.Color.Maroon
        Me.Slide16.Location = New System.Drawing.Point(585, 26)
        Me.Slide16.Name = "Slide16"
        Me.Slide16.Size = New System.Drawing.Size(60, 17)
        Me.Slide16.TabIndex = 1921
        Me.Slide16.Text = "Slide 16"
        Me.ToolTip1.SetToolTip(Me.Slide16, "View Slide 16." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 16.")
        Me.Slide16.UseVisualStyleBackColor = False
        '
        'Slide9
        '
        Me.Slide9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide9.AutoSize = True
        Me.Slide9.BackColor = System.Drawing.Color.Transparent
        Me.Slide9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide9.ForeColor = System.Drawing.Color.Maroon
        Me.Slide9.Location = New System.Drawing.Point(363, 7)
        Me.Slide9.Name = "Slide9"
        Me.Slide9.Size = New System.Drawing.Size(54, 17)
        Me.Slide9.TabIndex = 1913
        Me.Slide9.Text = "Slide 9"
        Me.ToolTip1.SetToolTip(Me.Slide9, "View Slide 9." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 9.")
        Me.Slide9.UseVisualStyleBackColor = False
        '
        'CollageSenderClose
        '
        Me.CollageSenderClose.BackColor = System.Drawing.Color.Transparent
        Me.CollageSenderClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSenderClose.Image = My.Resources.Resources.power_off
        Me.CollageSenderClose.Location = New System.Drawing.Point(721, 16)
        Me.CollageSenderClose.Name = "CollageSenderClose"
        Me.CollageSenderClose.Size = New System.Drawing.Size(16, 16)
        Me.CollageSenderClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageSenderClose.TabIndex = 1912
        Me.CollageSenderClose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CollageSenderClose, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        '
        'Slide4
        '
        Me.Slide4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide4.AutoSize = True
        Me.Slide4.BackColor = System.Drawing.Color.Transparent
        Me.Slide4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide4.ForeColor = System.Drawing.Color.Maroon
        Me.Slide4.Location = New System.Drawing.Point(197, 26)
        Me.Slide4.Name = "Slide4"
        Me.Slide4.Size = New System.Drawing.Size(54, 17)
        Me.Slide4.TabIndex = 6
        Me.Slide4.Text = "Slide 4"
        Me.ToolTip1.SetToolTip(Me.Slide4, "View Slide 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 4.")
        Me.Slide4.UseVisualStyleBackColor = False
        '
        'Slide10
        '
        Me.Slide10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide10.AutoSize = True
        Me.Slide10.BackColor = System.Drawing.Color.Transparent
        Me.Slide10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide10.ForeColor = System.Drawing.Color.Maroon
        Me.Slide10.Location = New System.Drawing.Point(385, 26)
        Me.Slide10.Name = "Slide10"
        Me.Slide10.Size = New System.Drawing.Size(60, 17)
        Me.Slide10.TabIndex = 11
        Me.Slide10.Text = "Slide 10"
        Me.ToolTip1.SetToolTip(Me.Slide10, "View Slide 10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 10.")
        Me.Slide10.UseVisualStyleBackColor = False
        '
        'MinimizePC
        '
        Me.MinimizePC.BackColor = System.Drawing.Color.Transparent
        Me.MinimizePC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizePC.Image = My.Resources.Resources.minus
        Me.MinimizePC.Location = New System.Drawing.Point(8, 16)
        Me.MinimizePC.Name = "MinimizePC"
        Me.MinimizePC.Size = New System.Drawing.Size(16, 16)
        Me.MinimizePC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimizePC.TabIndex = 1914
        Me.MinimizePC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimizePC, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'Slide3
        '
        Me.Slide3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide3.AutoSize = True
        Me.Slide3.BackColor = System.Drawing.Color.Transparent
        Me.Slide3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide3.ForeColor = System.Drawing.Color.Maroon
        Me.Slide3.Location = New System.Drawing.Point(173, 7)
        Me.Slide3.Name = "Slide3"
        Me.Slide3.Size = New System.Drawing.Size(54, 17)
        Me.Slide3.TabIndex = 5
        Me.Slide3.Text = "Slide 3"
        Me.ToolTip1.SetToolTip(Me.Slide3, "View Slide 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 3.")
        Me.Slide3.UseVisualStyleBackColor = False
        '
        'Slide5
        '
        Me.Slide5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide5.AutoSize = True
        Me.Slide5.BackColor = System.Drawing.Color.Transparent
        Me.Slide5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide5.ForeColor = System.Drawing.Color.Maroon
        Me.Slide5.Location = New System.Drawing.Point(238, 7)
        Me.Slide5.Name = "Slide5"
        Me.Slide5.Size = New System.Drawing.Size(54, 17)
        Me.Slide5.TabIndex = 7
        Me.Slide5.Text = "Slide 5"
        Me.ToolTip1.SetToolTip(Me.Slide5, "View Slide 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 5.")
        Me.Slide5.UseVisualStyleBackColor = False
        '
        'Slide2
        '
        Me.Slide2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide2.AutoSize = True
        Me.Slide2.BackColor = System.Drawing.Color.Transparent
        Me.Slide2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide2.ForeColor = System.Drawing.Color.Maroon
        Me.Slide2.Location = New System.Drawing.Point(133, 26)
        Me.Slide2.Name = "Slide2"
        Me.Slide2.Size = New System.Drawing.Size(54, 17)
        Me.Slide2.TabIndex = 4
        Me.Slide2.Text = "Slide 2"
        Me.ToolTip1.SetToolTip(Me.Slide2, "View Slide 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 2.")
        Me.Slide2.UseVisualStyleBackColor = False
        '
        'Slide6
        '
        Me.Slide6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide6.AutoSize = True
        Me.Slide6.BackColor = System.Drawing.Color.Transparent
        Me.Slide6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide6.ForeColor = System.Drawing.Color.Maroon
        Me.Slide6.Location = New System.Drawing.Point(263, 26)
        Me.Slide6.Name = "Slide6"
        Me.Slide6.Size = New System.Drawing.Size(54, 17)
        Me.Slide6.TabIndex = 8
        Me.Slide6.Text = "Slide 6"
        Me.ToolTip1.SetToolTip(Me.Slide6, "View Slide 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 6.")
        Me.Slide6.UseVisualStyleBackColor = False
        '
        'Slide8
        '
        Me.Slide8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide8.AutoSize = True
        Me.Slide8.BackColor = System.Drawing.Color.Transparent
        Me.Slide8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide8.ForeColor = System.Drawing.Color.Maroon
        Me.Slide8.Location = New System.Drawing.Point(324, 26)
        Me.Slide8.Name = "Slide8"
        Me.Slide8.Size = New System.Drawing.Size(54, 17)
        Me.Slide8.TabIndex = 10
        Me.Slide8.Text = "Slide 8"
        Me.ToolTip1.SetToolTip(Me.Slide8, "View Slide 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 8.")
        Me.Slide8.UseVisualStyleBackColor = False
        '
        'Slide7
        '
        Me.Slide7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Slide7.AutoSize = True
        Me.Slide7.BackColor = System.Drawing.Color.Transparent
        Me.Slide7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slide7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Slide7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slide7.ForeColor = System.Drawing.Color.Maroon
        Me.Slide7.Location = New System.Drawing.Point(302, 7)
        Me.Slide7.Name = "Slide7"
        Me.Slide7.Size = New System.Drawing.Size(54, 17)
        Me.Slide7.TabIndex = 9
        Me.Slide7.Text = "Slide 7"
        Me.ToolTip1.SetToolTip(Me.Slide7, "View Slide 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva 7.")
        Me.Slide7.UseVisualStyleBackColor = False
        '
        'CoverSlide
        '
        Me.CoverSlide.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CoverSlide.AutoSize = True
        Me.CoverSlide.BackColor = System.Drawing.Color.Transparent
        Me.CoverSlide.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CoverSlide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CoverSlide.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoverSlide.ForeColor = System.Drawing.Color.Maroon
        Me.CoverSlide.Location = New System.Drawing.Point(114, 7)
        Me.CoverSlide.Name = "CoverSlide"
        Me.CoverSlide.Size = New System.Drawing.Size(50, 17)
        Me.CoverSlide.TabIndex = 2
        Me.CoverSlide.Text = "Cover"
        Me.ToolTip1.SetToolTip(Me.CoverSlide, "View the Cover Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar la Diapositiva de Portada.")
        Me.CoverSlide.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'SlideChanger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(758, 55)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SlideChanger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COLLAGE SLIDE SELECTOR"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Slide9 As System.Windows.Forms.CheckBox
    Friend WithEvents CollageSenderClose As System.Windows.Forms.PictureBox
    Friend WithEvents Slide4 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide10 As System.Windows.Forms.CheckBox
    Friend WithEvents MinimizePC As System.Windows.Forms.PictureBox
    Friend WithEvents Slide3 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide5 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide2 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide6 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide8 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide7 As System.Windows.Forms.CheckBox
    Friend WithEvents CoverSlide As System.Windows.Forms.CheckBox
    Friend WithEvents Slide11 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide14 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide13 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide15 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide12 As System.Windows.Forms.CheckBox
    Friend WithEvents Slide16 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ViewAllSlides As System.Windows.Forms.CheckBox
    Friend WithEvents Label958 As System.Windows.Forms.Label
End Class
