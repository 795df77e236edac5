Option Compare Text

Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart63()
        Me.InstT6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT6.BackColor = System.Drawing.Color.Transparent
        Me.InstT6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT6.Image = Global.PELNELIA.My.Resources.Resources.edit
        Me.InstT6.Location = New System.Drawing.Point(707, 27)
        Me.InstT6.Name = "InstT6"
        Me.InstT6.Size = New System.Drawing.Size(13, 15)
        Me.InstT6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT6.TabIndex = 1466
        Me.InstT6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT6, "Change Moving Text 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 6 en Movimiento.")
        Me.InstT2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT2.BackColor = System.Drawing.Color.Transparent
        Me.InstT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT2.Image = Global.PELNELIA.My.Resources.Resources.edit
        Me.InstT2.Location = New System.Drawing.Point(523, 27)
        Me.InstT2.Name = "InstT2"
        Me.InstT2.Size = New System.Drawing.Size(13, 15)
        Me.InstT2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT2.TabIndex = 1462
        Me.InstT2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT2, "Change Moving Text 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 2 en Movimiento.")
        Me.InstT3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT3.BackColor = System.Drawing.Color.Transparent
        Me.InstT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT3.Image = Global.PELNELIA.My.Resources.Resources.edit
        Me.InstT3.Location = New System.Drawing.Point(569, 27)
        Me.InstT3.Name = "InstT3"
        Me.InstT3.Size = New System.Drawing.Size(13, 15)
        Me.InstT3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT3.TabIndex = 1463
        Me.InstT3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT3, "Change Moving Text 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 3 en Movimiento.")
        Me.InstT5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT5.BackColor = System.Drawing.Color.Transparent
        Me.InstT5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT5.Image = Global.PELNELIA.My.Resources.Resources.edit
        Me.InstT5.Location = New System.Drawing.Point(661, 27)
        Me.InstT5.Name = "InstT5"
        Me.InstT5.Size = New System.Drawing.Size(13, 15)
        Me.InstT5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT5.TabIndex = 1465
        Me.InstT5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT5, "Change Moving Text 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 5 en Movimiento.")
        Me.InstT4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InstT4.BackColor = System.Drawing.Color.Transparent
        Me.InstT4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstT4.Image = Global.PELNELIA.My.Resources.Resources.edit
        Me.InstT4.Location = New System.Drawing.Point(615, 27)
        Me.InstT4.Name = "InstT4"
        Me.InstT4.Size = New System.Drawing.Size(13, 15)
        Me.InstT4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InstT4.TabIndex = 1464
        Me.InstT4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstT4, "Change Moving Text 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Texto 4 en Movimiento.")
        Me.TableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel28.ColumnCount = 11
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.58173!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.75318!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel28.Controls.Add(Me.Label184, 10, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label189, 9, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label200, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn8, 10, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.InstIndexBox, 1, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.Label201, 8, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label202, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label203, 7, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label204, 3, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn7, 9, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.Label205, 6, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label206, 4, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label207, 5, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn1, 3, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn6, 8, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn2, 4, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn3, 5, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn5, 7, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.indexsearchbtn4, 6, 1)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(8, 169)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 2
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(833, 53)
        Me.TableLayoutPanel28.TabIndex = 1535
        Me.Label184.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.White
        Me.Label184.Location = New System.Drawing.Point(802, 3)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(10, 11)
        Me.Label184.TabIndex = 1539
        Me.Label184.Text = "8"
        Me.Label189.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(754, 3)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(10, 11)
        Me.Label189.TabIndex = 1538
        Me.Label189.Text = "7"
        Me.Label200.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label200.AutoSize = True
        Me.Label200.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label200.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.Location = New System.Drawing.Point(4, 27)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(133, 14)
        Me.Label200.TabIndex = 1446
        Me.Label200.Text = "Search Index  Instantly:"
        Me.ToolTip2.SetToolTip(Me.Label200, "Buscar Indice Instantáneamente.")
        Me.indexsearchbtn8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn8.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn8.Image = Global.PELNELIA.My.Resources.Resources.user_silhouette
        Me.indexsearchbtn8.Location = New System.Drawing.Point(801, 27)
        Me.indexsearchbtn8.Name = "indexsearchbtn8"
        Me.indexsearchbtn8.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn8.TabIndex = 1468
        Me.indexsearchbtn8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn8, "Search for Index Selection on Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar S" & _
                "elección de Índice en el Reproductor 8.")
        Me.InstIndexBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InstIndexBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.InstIndexBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InstIndexBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstIndexBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstIndexBox.Location = New System.Drawing.Point(231, 24)
        Me.InstIndexBox.Name = "InstIndexBox"
        Me.InstIndexBox.Size = New System.Drawing.Size(180, 21)
        Me.InstIndexBox.TabIndex = 1449
        Me.InstIndexBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.InstIndexBox, "Enter Index Number to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Indice a Buscar.")
        Me.Label201.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.Location = New System.Drawing.Point(708, 3)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(10, 11)
        Me.Label201.TabIndex = 1537
        Me.Label201.Text = "6"
        Me.Label202.AutoSize = True
        Me.Label202.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label202.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label202.Location = New System.Drawing.Point(231, 1)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(45, 13)
        Me.Label202.TabIndex = 1532
        Me.Label202.Text = "Players:"
        Me.ToolTip2.SetToolTip(Me.Label202, "Reproductores.")
        Me.Label203.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(662, 3)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(10, 11)
        Me.Label203.TabIndex = 1536
        Me.Label203.Text = "5"
        Me.Label204.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(478, 3)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(10, 11)
        Me.Label204.TabIndex = 1532
        Me.Label204.Text = "1"
        Me.indexsearchbtn7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn7.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn7.Image = Global.PELNELIA.My.Resources.Resources.user_business_boss
        Me.indexsearchbtn7.Location = New System.Drawing.Point(753, 27)
        Me.indexsearchbtn7.Name = "indexsearchbtn7"
        Me.indexsearchbtn7.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn7.TabIndex = 1467
        Me.indexsearchbtn7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn7, "Search for Index Selection on Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar S" & _
                "elección de Índice en el Reproductor 7.")
        Me.Label205.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Location = New System.Drawing.Point(616, 3)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(10, 11)
        Me.Label205.TabIndex = 1535
        Me.Label205.Text = "4"
        Me.Label206.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.White
        Me.Label206.Location = New System.Drawing.Point(524, 3)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(10, 11)
        Me.Label206.TabIndex = 1533
        Me.Label206.Text = "2"
        Me.Label207.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(570, 3)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(10, 11)
        Me.Label207.TabIndex = 1534
        Me.Label207.Text = "3"
        Me.indexsearchbtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn1.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn1.Image = Global.PELNELIA.My.Resources.Resources.user
        Me.indexsearchbtn1.Location = New System.Drawing.Point(477, 27)
        Me.indexsearchbtn1.Name = "indexsearchbtn1"
        Me.indexsearchbtn1.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn1.TabIndex = 1223
        Me.indexsearchbtn1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn1, "Search for Index Selection on Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selec" & _
                "ción de Índice en el Reproductor 1.")
        Me.indexsearchbtn6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn6.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn6.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.indexsearchbtn6.Location = New System.Drawing.Point(707, 27)
        Me.indexsearchbtn6.Name = "indexsearchbtn6"
        Me.indexsearchbtn6.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn6.TabIndex = 1466
        Me.indexsearchbtn6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn6, "Search for Index Selection on Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar S" & _
                "elección de Índice en el Reproductor 6.")
        Me.indexsearchbtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn2.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn2.Image = Global.PELNELIA.My.Resources.Resources.user_female
        Me.indexsearchbtn2.Location = New System.Drawing.Point(523, 27)
        Me.indexsearchbtn2.Name = "indexsearchbtn2"
        Me.indexsearchbtn2.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn2.TabIndex = 1462
        Me.indexsearchbtn2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn2, "Search for Index Selection on Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selec" & _
                "ción de Índice en el Reproductor 2.")
        Me.indexsearchbtn3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn3.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn3.Image = Global.PELNELIA.My.Resources.Resources.user_business
        Me.indexsearchbtn3.Location = New System.Drawing.Point(569, 27)
        Me.indexsearchbtn3.Name = "indexsearchbtn3"
        Me.indexsearchbtn3.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn3.TabIndex = 1463
        Me.indexsearchbtn3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn3, "Search for Index Selection on Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selec" & _
                "ción de Índice en el Reproductor 3.")
        Me.indexsearchbtn5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn5.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn5.Image = Global.PELNELIA.My.Resources.Resources.user_thief
        Me.indexsearchbtn5.Location = New System.Drawing.Point(661, 27)
        Me.indexsearchbtn5.Name = "indexsearchbtn5"
        Me.indexsearchbtn5.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn5.TabIndex = 1465
        Me.indexsearchbtn5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn5, "Search for Index Selection on Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selec" & _
                "ción de Índice en el Reproductor 5.")
        Me.indexsearchbtn4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.indexsearchbtn4.BackColor = System.Drawing.Color.Transparent
        Me.indexsearchbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.indexsearchbtn4.Image = Global.PELNELIA.My.Resources.Resources.user_black_female
        Me.indexsearchbtn4.Location = New System.Drawing.Point(615, 27)
        Me.indexsearchbtn4.Name = "indexsearchbtn4"
        Me.indexsearchbtn4.Size = New System.Drawing.Size(13, 15)
        Me.indexsearchbtn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.indexsearchbtn4.TabIndex = 1464
        Me.indexsearchbtn4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.indexsearchbtn4, "Search for Index Selection on Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selec" & _
                "ción de Índice en el Reproductor 4.")
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel27.ColumnCount = 11
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.58173!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.75318!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.518346!))
        Me.TableLayoutPanel27.Controls.Add(Me.Label663, 10, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label664, 9, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn8, 10, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label667, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.InstPictBox, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label673, 8, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn7, 9, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label674, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label680, 7, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label696, 3, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn6, 8, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn1, 3, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label697, 6, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn2, 4, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn4, 6, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn3, 5, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.picturesearchbtn5, 7, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label700, 4, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label703, 5, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.InstantPicBox, 2, 1)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(8, 102)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 2
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(833, 53)
        Me.TableLayoutPanel27.TabIndex = 1534
        Me.Label663.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label663.AutoSize = True
        Me.Label663.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.ForeColor = System.Drawing.Color.White
        Me.Label663.Location = New System.Drawing.Point(802, 3)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(10, 11)
        Me.Label663.TabIndex = 1539
        Me.Label663.Text = "8"
        Me.Label664.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label664.AutoSize = True
        Me.Label664.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.ForeColor = System.Drawing.Color.White
        Me.Label664.Location = New System.Drawing.Point(754, 3)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(10, 11)
        Me.Label664.TabIndex = 1538
        Me.Label664.Text = "7"
        Me.picturesearchbtn8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn8.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn8.Image = Global.PELNELIA.My.Resources.Resources.user_silhouette
        Me.picturesearchbtn8.Location = New System.Drawing.Point(801, 27)
        Me.picturesearchbtn8.Name = "picturesearchbtn8"
        Me.picturesearchbtn8.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn8.TabIndex = 1461
        Me.picturesearchbtn8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn8, "Search for Picture Selection on Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 8.")
        Me.Label667.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label667.AutoSize = True
        Me.Label667.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label667.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.ForeColor = System.Drawing.Color.White
        Me.Label667.Location = New System.Drawing.Point(4, 27)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(165, 14)
        Me.Label667.TabIndex = 1446
        Me.Label667.Text = "Search for a Picture Instantly:"
        Me.ToolTip2.SetToolTip(Me.Label667, "Buscar Fotos Instantáneamente.")
        Me.InstPictBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InstPictBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.InstPictBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InstPictBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstPictBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstPictBox.Location = New System.Drawing.Point(231, 24)
        Me.InstPictBox.Name = "InstPictBox"
        Me.InstPictBox.Size = New System.Drawing.Size(180, 21)
        Me.InstPictBox.TabIndex = 1448
        Me.InstPictBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.InstPictBox, "Enter Selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selección a Buscar.")
        Me.Label673.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label673.AutoSize = True
        Me.Label673.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.ForeColor = System.Drawing.Color.White
        Me.Label673.Location = New System.Drawing.Point(708, 3)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(10, 11)
        Me.Label673.TabIndex = 1537
        Me.Label673.Text = "6"
        Me.picturesearchbtn7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn7.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn7.Image = Global.PELNELIA.My.Resources.Resources.user_business_boss
        Me.picturesearchbtn7.Location = New System.Drawing.Point(753, 27)
        Me.picturesearchbtn7.Name = "picturesearchbtn7"
        Me.picturesearchbtn7.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn7.TabIndex = 1460
        Me.picturesearchbtn7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn7, "Search for Picture Selection on Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 7.")
        Me.Label674.AutoSize = True
        Me.Label674.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label674.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label674.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label674.Location = New System.Drawing.Point(231, 1)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(88, 13)
        Me.Label674.TabIndex = 1532
        Me.Label674.Text = "Pop Out Pictures:"
        Me.ToolTip2.SetToolTip(Me.Label674, "Reproductores.")
        Me.Label680.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label680.AutoSize = True
        Me.Label680.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.ForeColor = System.Drawing.Color.White
        Me.Label680.Location = New System.Drawing.Point(662, 3)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(10, 11)
        Me.Label680.TabIndex = 1536
        Me.Label680.Text = "5"
        Me.Label696.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label696.AutoSize = True
        Me.Label696.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label696.ForeColor = System.Drawing.Color.White
        Me.Label696.Location = New System.Drawing.Point(478, 3)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(10, 11)
        Me.Label696.TabIndex = 1532
        Me.Label696.Text = "1"
        Me.picturesearchbtn6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn6.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn6.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.picturesearchbtn6.Location = New System.Drawing.Point(707, 27)
        Me.picturesearchbtn6.Name = "picturesearchbtn6"
        Me.picturesearchbtn6.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn6.TabIndex = 1459
        Me.picturesearchbtn6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn6, "Search for Picture Selection on Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 6.")
        Me.picturesearchbtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn1.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn1.Image = Global.PELNELIA.My.Resources.Resources.user
        Me.picturesearchbtn1.Location = New System.Drawing.Point(477, 27)
        Me.picturesearchbtn1.Name = "picturesearchbtn1"
        Me.picturesearchbtn1.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn1.TabIndex = 1223
        Me.picturesearchbtn1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn1, "Search for Picture Selection on Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar S" & _
                "elección de Fotografía en el Reproductor 1.")
        Me.Label697.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label697.AutoSize = True
        Me.Label697.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label697.ForeColor = System.Drawing.Color.White
        Me.Label697.Location = New System.Drawing.Point(616, 3)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(10, 11)
        Me.Label697.TabIndex = 1535
        Me.Label697.Text = "4"
        Me.picturesearchbtn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn2.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn2.Image = Global.PELNELIA.My.Resources.Resources.user_female
        Me.picturesearchbtn2.Location = New System.Drawing.Point(523, 27)
        Me.picturesearchbtn2.Name = "picturesearchbtn2"
        Me.picturesearchbtn2.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn2.TabIndex = 1455
        Me.picturesearchbtn2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn2, "Search for Picture Selection on Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 2.")
        Me.picturesearchbtn4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn4.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn4.Image = Global.PELNELIA.My.Resources.Resources.user_black_female
        Me.picturesearchbtn4.Location = New System.Drawing.Point(615, 27)
        Me.picturesearchbtn4.Name = "picturesearchbtn4"
        Me.picturesearchbtn4.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn4.TabIndex = 1457
        Me.picturesearchbtn4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn4, "Search for Picture Selection on Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 4.")
        Me.picturesearchbtn3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn3.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn3.Image = Global.PELNELIA.My.Resources.Resources.user_business
        Me.picturesearchbtn3.Location = New System.Drawing.Point(569, 27)
        Me.picturesearchbtn3.Name = "picturesearchbtn3"
        Me.picturesearchbtn3.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn3.TabIndex = 1456
        Me.picturesearchbtn3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn3, "Search for Picture Selection on Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 3.")
        Me.picturesearchbtn5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picturesearchbtn5.BackColor = System.Drawing.Color.Transparent
        Me.picturesearchbtn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picturesearchbtn5.Image = Global.PELNELIA.My.Resources.Resources.user_thief
        Me.picturesearchbtn5.Location = New System.Drawing.Point(661, 27)
        Me.picturesearchbtn5.Name = "picturesearchbtn5"
        Me.picturesearchbtn5.Size = New System.Drawing.Size(13, 15)
        Me.picturesearchbtn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picturesearchbtn5.TabIndex = 1458
        Me.picturesearchbtn5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.picturesearchbtn5, "Search for Picture Selection on Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecc" & _
                "ión de Fotografía en el Reproductor 5.")
        Me.Label700.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label700.AutoSize = True
        Me.Label700.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.ForeColor = System.Drawing.Color.White
        Me.Label700.Location = New System.Drawing.Point(524, 3)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(10, 11)
        Me.Label700.TabIndex = 1533
        Me.Label700.Text = "2"
        Me.Label703.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label703.AutoSize = True
        Me.Label703.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.ForeColor = System.Drawing.Color.White
        Me.Label703.Location = New System.Drawing.Point(570, 3)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(10, 11)
        Me.Label703.TabIndex = 1534
        Me.Label703.Text = "3"
        Me.InstantPicBox.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.InstantPicBox.Location = New System.Drawing.Point(418, 20)
        Me.InstantPicBox.Name = "InstantPicBox"
        Me.InstantPicBox.Size = New System.Drawing.Size(39, 29)
        Me.InstantPicBox.TabIndex = 1540
        Me.InstantPicBox.TabStop = False
        Me.ToolTip2.SetToolTip(Me.InstantPicBox, "Searched Picture Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avance de la fotografía Bu" & _
                "scada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TableLayoutPanel26.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel26.ColumnCount = 11
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.58544!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.75799!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.519848!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.517088!))
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton8, 10, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label199, 10, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton7, 9, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.InstSongBox, 1, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton6, 8, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label198, 9, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton5, 7, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label182, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton4, 6, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label197, 8, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton3, 5, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label115, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton2, 4, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label196, 7, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.searchButton1, 3, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label191, 3, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label195, 6, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label192, 4, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label194, 5, 0)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(8, 35)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 2
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(833, 53)
        Me.TableLayoutPanel26.TabIndex = 1533
        Me.searchButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton8.BackColor = System.Drawing.Color.Transparent
        Me.searchButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton8.Image = Global.PELNELIA.My.Resources.Resources.user_silhouette
        Me.searchButton8.Location = New System.Drawing.Point(801, 27)
        Me.searchButton8.Name = "searchButton8"
        Me.searchButton8.Size = New System.Drawing.Size(13, 15)
        Me.searchButton8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton8.TabIndex = 1454
        Me.searchButton8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton8, "Search for Music Selection on Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecci" & _
                "ón Musical en el Reproductor 8.")
        Me.Label199.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(802, 3)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(10, 11)
        Me.Label199.TabIndex = 1539
        Me.Label199.Text = "8"
        Me.searchButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton7.BackColor = System.Drawing.Color.Transparent
        Me.searchButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton7.Image = Global.PELNELIA.My.Resources.Resources.user_business_boss
        Me.searchButton7.Location = New System.Drawing.Point(753, 27)
        Me.searchButton7.Name = "searchButton7"
        Me.searchButton7.Size = New System.Drawing.Size(13, 15)
        Me.searchButton7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton7.TabIndex = 1453
        Me.searchButton7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton7, "Search for Music Selection on Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecci" & _
                "ón Musical en el Reproductor 7.")
        Me.InstSongBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InstSongBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.InstSongBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InstSongBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstSongBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstSongBox.Location = New System.Drawing.Point(231, 24)
        Me.InstSongBox.Name = "InstSongBox"
        Me.InstSongBox.Size = New System.Drawing.Size(180, 21)
        Me.InstSongBox.TabIndex = 1447
        Me.InstSongBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.InstSongBox, "Enter Music Selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selección Mu" & _
                "sical a Buscar.")
        Me.searchButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton6.BackColor = System.Drawing.Color.Transparent
        Me.searchButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton6.Image = Global.PELNELIA.My.Resources.Resources.user_thief_baldie
        Me.searchButton6.Location = New System.Drawing.Point(707, 27)
        Me.searchButton6.Name = "searchButton6"
        Me.searchButton6.Size = New System.Drawing.Size(13, 15)
        Me.searchButton6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton6.TabIndex = 1452
        Me.searchButton6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton6, "Search for Music Selection on Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecci" & _
                "ón Musical en el Reproductor 6.")
        Me.Label198.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(754, 3)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(10, 11)
        Me.Label198.TabIndex = 1538
        Me.Label198.Text = "7"
        Me.searchButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton5.BackColor = System.Drawing.Color.Transparent
        Me.searchButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton5.Image = Global.PELNELIA.My.Resources.Resources.user_thief
        Me.searchButton5.Location = New System.Drawing.Point(661, 27)
        Me.searchButton5.Name = "searchButton5"
        Me.searchButton5.Size = New System.Drawing.Size(13, 15)
        Me.searchButton5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton5.TabIndex = 1451
        Me.searchButton5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton5, "Search for Music Selection on Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecci" & _
                "ón Musical en el Reproductor 5.")
        Me.Label182.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label182.AutoSize = True
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label182.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(4, 27)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(156, 14)
        Me.Label182.TabIndex = 1446
        Me.Label182.Text = "Search Selections Instantly:"
        Me.ToolTip2.SetToolTip(Me.Label182, "Buscar Selecciones Musicales Instantáneamente.")
        Me.searchButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton4.BackColor = System.Drawing.Color.Transparent
        Me.searchButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton4.Image = Global.PELNELIA.My.Resources.Resources.user_black_female
        Me.searchButton4.Location = New System.Drawing.Point(615, 27)
        Me.searchButton4.Name = "searchButton4"
        Me.searchButton4.Size = New System.Drawing.Size(13, 15)
        Me.searchButton4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton4.TabIndex = 1450
        Me.searchButton4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton4, "Search for Music Selection on Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecci" & _
                "ón Musical en el Reproductor 4.")
        Me.Label197.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(708, 3)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(10, 11)
        Me.Label197.TabIndex = 1537
        Me.Label197.Text = "6"
        Me.searchButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton3.BackColor = System.Drawing.Color.Transparent
        Me.searchButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton3.Image = Global.PELNELIA.My.Resources.Resources.user_business
        Me.searchButton3.Location = New System.Drawing.Point(569, 27)
        Me.searchButton3.Name = "searchButton3"
        Me.searchButton3.Size = New System.Drawing.Size(13, 15)
        Me.searchButton3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton3.TabIndex = 1449
        Me.searchButton3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.searchButton3, "Search for Music Selection on Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar Selecci" & _
                "ón Musical en el Reproductor 3.")
        Me.Label115.AutoSize = True
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label115.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label115.Location = New System.Drawing.Point(231, 1)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(45, 13)
        Me.Label115.TabIndex = 1532
        Me.Label115.Text = "Players:"
        Me.ToolTip2.SetToolTip(Me.Label115, "Reproductores.")
        Me.searchButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.searchButton2.BackColor = System.Drawing.Color.Transparent
        Me.searchButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.searchButton2.Image = Global.PELNELIA.My.Resources.Resources.user_female
    End Sub
End Class
