Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart54()


        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label124.Location = New System.Drawing.Point(30, 213)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(116, 13)
        Me.Label124.TabIndex = 1473
        Me.Label124.Text = "Select a Player to Start:"
        '
        'WebAccessPage1
        '
        Me.WebAccessPage1.AllowDrop = True
        Me.WebAccessPage1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.WebAccessPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebAccessPage1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebAccessPage1.ForeColor = System.Drawing.Color.White
        Me.WebAccessPage1.Location = New System.Drawing.Point(33, 403)
        Me.WebAccessPage1.Name = "WebAccessPage1"
        Me.WebAccessPage1.Size = New System.Drawing.Size(162, 22)
        Me.WebAccessPage1.TabIndex = 1452
        Me.WebAccessPage1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GoWbpageOption
        '
        Me.GoWbpageOption.AutoSize = True
        Me.GoWbpageOption.BackColor = System.Drawing.Color.Black
        Me.GoWbpageOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoWbpageOption.ForeColor = System.Drawing.Color.White
        Me.GoWbpageOption.Location = New System.Drawing.Point(184, 383)
        Me.GoWbpageOption.Name = "GoWbpageOption"
        Me.GoWbpageOption.Size = New System.Drawing.Size(12, 11)
        Me.GoWbpageOption.TabIndex = 1472
        Me.ToolTip2.SetToolTip(Me.GoWbpageOption, "Ir a la Página de Internet Entrado Abajo.")
        Me.GoWbpageOption.UseVisualStyleBackColor = False
        '
        'emailOption
        '
        Me.emailOption.AutoSize = True
        Me.emailOption.BackColor = System.Drawing.Color.Black
        Me.emailOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.emailOption.ForeColor = System.Drawing.Color.White
        Me.emailOption.Location = New System.Drawing.Point(184, 137)
        Me.emailOption.Name = "emailOption"
        Me.emailOption.Size = New System.Drawing.Size(12, 11)
        Me.emailOption.TabIndex = 1469
        Me.ToolTip2.SetToolTip(Me.emailOption, "Enviar un Correo Electrónico.")
        Me.emailOption.UseVisualStyleBackColor = False
        '
        'PictureAccessOpt
        '
        Me.PictureAccessOpt.AutoSize = True
        Me.PictureAccessOpt.BackColor = System.Drawing.Color.Black
        Me.PictureAccessOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureAccessOpt.ForeColor = System.Drawing.Color.White
        Me.PictureAccessOpt.Location = New System.Drawing.Point(184, 446)
        Me.PictureAccessOpt.Name = "PictureAccessOpt"
        Me.PictureAccessOpt.Size = New System.Drawing.Size(12, 11)
        Me.PictureAccessOpt.TabIndex = 1471
        Me.ToolTip2.SetToolTip(Me.PictureAccessOpt, "Accesar Diapositiva del listadoque corresponde" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro 1 de Fotografías del Frente.")
        Me.PictureAccessOpt.UseVisualStyleBackColor = False
        '
        'stoplyerOption
        '
        Me.stoplyerOption.AutoSize = True
        Me.stoplyerOption.BackColor = System.Drawing.Color.Black
        Me.stoplyerOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stoplyerOption.ForeColor = System.Drawing.Color.White
        Me.stoplyerOption.Location = New System.Drawing.Point(184, 175)
        Me.stoplyerOption.Name = "stoplyerOption"
        Me.stoplyerOption.Size = New System.Drawing.Size(12, 11)
        Me.stoplyerOption.TabIndex = 1470
        Me.ToolTip2.SetToolTip(Me.stoplyerOption, "Detener un Reproductor Entrado.")
        Me.stoplyerOption.UseVisualStyleBackColor = False
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Black
        Me.TabPage12.Controls.Add(Me.FetchMousePos)
        Me.TabPage12.Controls.Add(Me.Button4)
        Me.TabPage12.Controls.Add(Me.AutoColDesActChk)
        Me.TabPage12.Controls.Add(Me.Label670)
        Me.TabPage12.Controls.Add(Me.Label677)
        Me.TabPage12.Controls.Add(Me.AutoCollActvChk)
        Me.TabPage12.Controls.Add(Me.Label648)
        Me.TabPage12.Controls.Add(Me.Label580)
        Me.TabPage12.Controls.Add(Me.Label528)
        Me.TabPage12.Controls.Add(Me.Label527)
        Me.TabPage12.Controls.Add(Me.Label526)
        Me.TabPage12.Controls.Add(Me.mouse2Clicks2)
        Me.TabPage12.Controls.Add(Me.Label525)
        Me.TabPage12.Controls.Add(Me.Label524)
        Me.TabPage12.Controls.Add(Me.mousefunctSearch2)
        Me.TabPage12.Controls.Add(Me.mouseClckProg)
        Me.TabPage12.Controls.Add(Me.mouseYfunct)
        Me.TabPage12.Controls.Add(Me.mousefunctChk)
        Me.TabPage12.Controls.Add(Me.Label507)
        Me.TabPage12.Controls.Add(Me.mouseXfunct)
        Me.TabPage12.Controls.Add(Me.mousefunctSearch)
        Me.TabPage12.Controls.Add(Me.Label505)
        Me.TabPage12.Controls.Add(Me.mouse1Click)
        Me.TabPage12.Controls.Add(Me.Label506)
        Me.TabPage12.Controls.Add(Me.mouse2Clicks)
        Me.TabPage12.Controls.Add(Me.Label502)
        Me.TabPage12.Controls.Add(Me.Button20)
        Me.TabPage12.Controls.Add(Me.GroupBoxExamples)
        Me.TabPage12.Controls.Add(Me.Label117)
        Me.TabPage12.Controls.Add(Me.Label501)
        Me.TabPage12.Controls.Add(Me.appname1)
        Me.TabPage12.Controls.Add(Me.groupboxview)
        Me.TabPage12.Controls.Add(Me.Label128)
        Me.TabPage12.Controls.Add(Me.findandplayselection)
        Me.TabPage12.Controls.Add(Me.Label187)
        Me.TabPage12.Controls.Add(Me.SoundFind1)
        Me.TabPage12.Controls.Add(Me.Label127)
        Me.TabPage12.Controls.Add(Me.Button23)
        Me.TabPage12.Controls.Add(Me.SoundFindCheckBox)
        Me.TabPage12.Controls.Add(Me.Button137)
        Me.TabPage12.Controls.Add(Me.CompterApplicOpt)
        Me.TabPage12.Controls.Add(Me.Label139)
        Me.TabPage12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(217, 520)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "II"
        '
        'FetchMousePos
        '
        Me.FetchMousePos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FetchMousePos.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.FetchMousePos.Location = New System.Drawing.Point(197, 226)
        Me.FetchMousePos.Name = "FetchMousePos"
        Me.FetchMousePos.Size = New System.Drawing.Size(10, 10)
        Me.FetchMousePos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FetchMousePos.TabIndex = 1597
        Me.FetchMousePos.TabStop = False
        Me.ToolTip2.SetToolTip(Me.FetchMousePos, "Run Entered Aplication Now." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejecutar La Aplicación Entrada Ahora.")
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 475)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(198, 1)
        Me.Button4.TabIndex = 1596
        Me.Button4.UseVisualStyleBackColor = True
        '
        'AutoColDesActChk
        '
        Me.AutoColDesActChk.AutoSize = True
        Me.AutoColDesActChk.BackColor = System.Drawing.Color.Black
        Me.AutoColDesActChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoColDesActChk.ForeColor = System.Drawing.Color.White
        Me.AutoColDesActChk.Location = New System.Drawing.Point(179, 492)
        Me.AutoColDesActChk.Name = "AutoColDesActChk"
        Me.AutoColDesActChk.Size = New System.Drawing.Size(12, 11)
        Me.AutoColDesActChk.TabIndex = 1595
        Me.ToolTip2.SetToolTip(Me.AutoColDesActChk, "Deactivar Collage Automático." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AutoColDesActChk.UseVisualStyleBackColor = False
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label670.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label670.Location = New System.Drawing.Point(29, 492)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(122, 13)
        Me.Label670.TabIndex = 1594
        Me.Label670.Text = "Deactivate Auto Collage:"
        '
        'Label677
        '
        Me.Label677.AutoSize = True
        Me.Label677.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.Location = New System.Drawing.Point(6, 490)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(25, 15)
        Me.Label677.TabIndex = 1593
        Me.Label677.Text = "15:"
        '
        'AutoCollActvChk
        '
        Me.AutoCollActvChk.AutoSize = True
        Me.AutoCollActvChk.BackColor = System.Drawing.Color.Black
        Me.AutoCollActvChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoCollActvChk.ForeColor = System.Drawing.Color.White
        Me.AutoCollActvChk.Location = New System.Drawing.Point(180, 445)
        Me.AutoCollActvChk.Name = "AutoCollActvChk"
        Me.AutoCollActvChk.Size = New System.Drawing.Size(12, 11)
        Me.AutoCollActvChk.TabIndex = 1592
        Me.ToolTip2.SetToolTip(Me.AutoCollActvChk, "Activar Collage Automático.")
        Me.AutoCollActvChk.UseVisualStyleBackColor = False
        '
        'Label648
        '
        Me.Label648.AutoSize = True
        Me.Label648.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label648.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label648.Location = New System.Drawing.Point(30, 444)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(109, 13)
        Me.Label648.TabIndex = 1591
        Me.Label648.Text = "Activate Auto Collage:"
        '
        'Label580
        '
        Me.Label580.AutoSize = True
        Me.Label580.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label580.Location = New System.Drawing.Point(6, 442)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(25, 15)
        Me.Label580.TabIndex = 1590
        Me.Label580.Text = "14:"
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label528.Location = New System.Drawing.Point(29, 308)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(79, 13)
        Me.Label528.TabIndex = 1555
        Me.Label528.Text = "Include Search:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label527.Location = New System.Drawing.Point(181, 287)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(26, 13)
        Me.Label527.TabIndex = 1554
        Me.Label527.Text = "12 s"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label526.Location = New System.Drawing.Point(187, 272)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(20, 13)
        Me.Label526.TabIndex = 1553
        Me.Label526.Text = "5 s"
        Me.ToolTip2.SetToolTip(Me.Label526, "This function will be done in 5 Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esta función se realizará en 5 Segundos.")
        '
        'mouse2Clicks2
        '
        Me.mouse2Clicks2.AutoSize = True
        Me.mouse2Clicks2.BackColor = System.Drawing.Color.Black
        Me.mouse2Clicks2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mouse2Clicks2.ForeColor = System.Drawing.Color.White
        Me.mouse2Clicks2.Location = New System.Drawing.Point(166, 288)
        Me.mouse2Clicks2.Name = "mouse2Clicks2"
        Me.mouse2Clicks2.Size = New System.Drawing.Size(12, 11)
        Me.mouse2Clicks2.TabIndex = 1552
        Me.ToolTip2.SetToolTip(Me.mouse2Clicks2, "Perform 2 Mouse Left Click." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer 2 Clics Izquierdo del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This function w" & _
                "ill be done in 12 Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esta función se realizará en 12 Segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.mouse2Clicks2.UseVisualStyleBackColor = False
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label525.Location = New System.Drawing.Point(28, 286)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(135, 13)
        Me.Label525.TabIndex = 1551
        Me.Label525.Text = "2 Mouse Left Double Clicks:"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label524.Location = New System.Drawing.Point(29, 371)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(59, 13)
        Me.Label524.TabIndex = 1550
        Me.Label524.Text = "Search for?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        '
        'mousefunctSearch2
        '
        Me.mousefunctSearch2.AllowDrop = True
        Me.mousefunctSearch2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.mousefunctSearch2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mousefunctSearch2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousefunctSearch2.ForeColor = System.Drawing.Color.White
        Me.mousefunctSearch2.Location = New System.Drawing.Point(31, 388)
        Me.mousefunctSearch2.Name = "mousefunctSearch2"
        Me.mousefunctSearch2.Size = New System.Drawing.Size(162, 22)
        Me.mousefunctSearch2.TabIndex = 1548
        Me.mousefunctSearch2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousefunctSearch2, "Write Here what you want to Search for." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir lo que deseas Encontrar Aquí.")
        '
        'mouseClckProg
        '
        Me.mouseClckProg.AutoSize = True
        Me.mouseClckProg.BackColor = System.Drawing.Color.Black
        Me.mouseClckProg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mouseClckProg.ForeColor = System.Drawing.Color.White
        Me.mouseClckProg.Location = New System.Drawing.Point(166, 309)
        Me.mouseClckProg.Name = "mouseClckProg"
        Me.mouseClckProg.Size = New System.Drawing.Size(12, 11)
        Me.mouseClckProg.TabIndex = 1547
        Me.ToolTip2.SetToolTip(Me.mouseClckProg, "Use Entered Search Engine for a Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar Agente Buscador en" & _
                "trado para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "realizar una búsqueda.")
        Me.mouseClckProg.UseVisualStyleBackColor = False
        '
        'mouseYfunct
        '
        Me.mouseYfunct.AllowDrop = True
        Me.mouseYfunct.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.mouseYfunct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mouseYfunct.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseYfunct.ForeColor = System.Drawing.Color.White
        Me.mouseYfunct.Location = New System.Drawing.Point(113, 221)
        Me.mouseYfunct.MaxLength = 4
        Me.mouseYfunct.Name = "mouseYfunct"
        Me.mouseYfunct.Size = New System.Drawing.Size(43, 22)
        Me.mouseYfunct.TabIndex = 1539
        Me.mouseYfunct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mouseYfunct, "Entrar el Valor para el Eje de Y.")
        '
        'mousefunctChk
        '
        Me.mousefunctChk.AutoSize = True
        Me.mousefunctChk.BackColor = System.Drawing.Color.Black
        Me.mousefunctChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mousefunctChk.ForeColor = System.Drawing.Color.White
        Me.mousefunctChk.Location = New System.Drawing.Point(180, 226)
        Me.mousefunctChk.Name = "mousefunctChk"
        Me.mousefunctChk.Size = New System.Drawing.Size(12, 11)
        Me.mousefunctChk.TabIndex = 1534
        Me.ToolTip2.SetToolTip(Me.mousefunctChk, "Find Entered Coordinates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Encontrar Coordenadas Entrados.")
        Me.mousefunctChk.UseVisualStyleBackColor = False
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label507.Location = New System.Drawing.Point(30, 326)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(75, 13)
        Me.Label507.TabIndex = 1546
        Me.Label507.Text = "Search Engine:"
        '
        'mouseXfunct
        '
        Me.mouseXfunct.AllowDrop = True
        Me.mouseXfunct.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.mouseXfunct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mouseXfunct.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseXfunct.ForeColor = System.Drawing.Color.White
        Me.mouseXfunct.Location = New System.Drawing.Point(49, 221)
        Me.mouseXfunct.MaxLength = 4
        Me.mouseXfunct.Name = "mouseXfunct"
        Me.mouseXfunct.Size = New System.Drawing.Size(43, 22)
        Me.mouseXfunct.TabIndex = 1536
        Me.mouseXfunct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mouseXfunct, "Entrar el Valor para el Eje de X.")
        '
        'mousefunctSearch
        '
        Me.mousefunctSearch.AllowDrop = True
        Me.mousefunctSearch.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.mousefunctSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mousefunctSearch.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousefunctSearch.ForeColor = System.Drawing.Color.White
        Me.mousefunctSearch.Location = New System.Drawing.Point(31, 343)
        Me.mousefunctSearch.Name = "mousefunctSearch"
        Me.mousefunctSearch.Size = New System.Drawing.Size(162, 22)
        Me.mousefunctSearch.TabIndex = 1545
        Me.mousefunctSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.mousefunctSearch, "Enter Search Engine here:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir el Agente buscador Aquí:")
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label505.Location = New System.Drawing.Point(32, 225)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(15, 13)
        Me.Label505.TabIndex = 1541
        Me.Label505.Text = "x:"
        '
        'mouse1Click
        '
        Me.mouse1Click.AutoSize = True
        Me.mouse1Click.BackColor = System.Drawing.Color.Black
        Me.mouse1Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mouse1Click.ForeColor = System.Drawing.Color.White
        Me.mouse1Click.Location = New System.Drawing.Point(166, 258)
        Me.mouse1Click.Name = "mouse1Click"
        Me.mouse1Click.Size = New System.Drawing.Size(12, 11)
        Me.mouse1Click.TabIndex = 1544
        Me.ToolTip2.SetToolTip(Me.mouse1Click, "Perform 1 Mouse Left Click." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer un Pelnelia Izquierdo del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.mouse1Click.UseVisualStyleBackColor = False
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label506.Location = New System.Drawing.Point(98, 225)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(15, 13)
        Me.Label506.TabIndex = 1542
        Me.Label506.Text = "y:"
        '
        'mouse2Clicks
        '
        Me.mouse2Clicks.AutoSize = True
        Me.mouse2Clicks.BackColor = System.Drawing.Color.Black
        Me.mouse2Clicks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mouse2Clicks.ForeColor = System.Drawing.Color.White
        Me.mouse2Clicks.Location = New System.Drawing.Point(166, 273)
        Me.mouse2Clicks.Name = "mouse2Clicks"
        Me.mouse2Clicks.Size = New System.Drawing.Size(12, 11)
        Me.mouse2Clicks.TabIndex = 1543
        Me.ToolTip2.SetToolTip(Me.mouse2Clicks, "Perform 2 Mouse Left Click." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer 2 Clics Izquierdo del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This function w" & _
                "ill be done in 5 Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esta función se realizará en 5 Segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.mouse2Clicks.UseVisualStyleBackColor = False
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label502.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label502.Location = New System.Drawing.Point(28, 271)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(135, 13)
        Me.Label502.TabIndex = 1540
        Me.Label502.Text = "2 Mouse Left Double Clicks:"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(9, 425)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(198, 1)
        Me.Button20.TabIndex = 1538
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBoxExamples
        '
        Me.GroupBoxExamples.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBoxExamples.Controls.Add(Me.Label144)
        Me.GroupBoxExamples.Controls.Add(Me.Label145)
        Me.GroupBoxExamples.Controls.Add(Me.Label146)
        Me.GroupBoxExamples.Controls.Add(Me.Label153)
        Me.GroupBoxExamples.Controls.Add(Me.Label155)
        Me.GroupBoxExamples.Controls.Add(Me.Label156)
        Me.GroupBoxExamples.Controls.Add(Me.Label157)
        Me.GroupBoxExamples.Controls.Add(Me.Label159)
        Me.GroupBoxExamples.Controls.Add(Me.Label160)
        Me.GroupBoxExamples.Controls.Add(Me.Label161)
        Me.GroupBoxExamples.Controls.Add(Me.Label162)
        Me.GroupBoxExamples.Controls.Add(Me.Label163)
        Me.GroupBoxExamples.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxExamples.ForeColor = System.Drawing.Color.White
        Me.GroupBoxExamples.Location = New System.Drawing.Point(13, 66)
        Me.GroupBoxExamples.Name = "GroupBoxExamples"
        Me.GroupBoxExamples.Size = New System.Drawing.Size(195, 60)
        Me.GroupBoxExamples.TabIndex = 1421
        Me.GroupBoxExamples.TabStop = False
        Me.GroupBoxExamples.Text = "   Examples"
        Me.ToolTip2.SetToolTip(Me.GroupBoxExamples, "Ejemplos.")
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(263, 50)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(48, 14)
        Me.Label144.TabIndex = 322
        Me.Label144.Text = "magnify"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(263, 36)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(48, 14)
        Me.Label145.TabIndex = 321
        Me.Label145.Text = "taskmgr"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(263, 22)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(41, 14)
        Me.Label146.TabIndex = 320
        Me.Label146.Text = "control"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(48, 15)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(33, 14)
        Me.Label153.TabIndex = 313
        Me.Label153.Text = "write"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(101, 29)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(48, 14)
        Me.Label155.TabIndex = 311
        Me.Label155.Text = "explorer"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(149, 29)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(41, 14)
        Me.Label156.TabIndex = 310
        Me.Label156.Text = "winver"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(49, 29)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(53, 14)
        Me.Label157.TabIndex = 309
        Me.Label157.Text = "cleanmgr"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(14, 2)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(0, 14)
        Me.Label159.TabIndex = 307
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(101, 15)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(47, 14)
        Me.Label160.TabIndex = 306
        Me.Label160.Text = "notepad"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(149, 15)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(28, 14)
        Me.Label161.TabIndex = 305
        Me.Label161.Text = "cmd"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(3, 29)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(47, 14)
        Me.Label162.TabIndex = 303
        Me.Label162.Text = "mspaint"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(3, 15)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(26, 14)
        Me.Label163.TabIndex = 302
        Me.Label163.Text = "calc"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(6, 224)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(25, 15)
        Me.Label117.TabIndex = 1535
        Me.Label117.Text = "13:"
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label501.Location = New System.Drawing.Point(28, 256)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(94, 13)
        Me.Label501.TabIndex = 1533
        Me.Label501.Text = "1 Mouse Left Click:"
        '
        'appname1
        '
        Me.appname1.AllowDrop = True
        Me.appname1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.appname1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.appname1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appname1.ForeColor = System.Drawing.Color.White
        Me.appname1.Location = New System.Drawing.Point(32, 32)
        Me.appname1.Name = "appname1"
        Me.appname1.Size = New System.Drawing.Size(162, 22)
        Me.appname1.TabIndex = 1420
        Me.appname1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'groupboxview
        '
        Me.groupboxview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.groupboxview.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.groupboxview.Location = New System.Drawing.Point(197, 38)
        Me.groupboxview.Name = "groupboxview"
        Me.groupboxview.Size = New System.Drawing.Size(10, 10)
        Me.groupboxview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.groupboxview.TabIndex = 1532
        Me.groupboxview.TabStop = False
        Me.ToolTip2.SetToolTip(Me.groupboxview, "Run entered application Now." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejecutar la Aplicación entrada Ahora.")
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(6, 150)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(25, 15)
        Me.Label128.TabIndex = 1498
        Me.Label128.Text = "12:"
        '
        'findandplayselection
        '
        Me.findandplayselection.AllowDrop = True
        Me.findandplayselection.BackColor = System.Drawing.SystemColors.GrayText
        Me.findandplayselection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.findandplayselection.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findandplayselection.ForeColor = System.Drawing.Color.White
        Me.findandplayselection.Location = New System.Drawing.Point(158, 146)
        Me.findandplayselection.Name = "findandplayselection"
        Me.findandplayselection.Size = New System.Drawing.Size(21, 22)
        Me.findandplayselection.TabIndex = 1503
        Me.findandplayselection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip2.SetToolTip(Me.findandplayselection, "Enter the Player Number where" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Search will be Conducted." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número de" & _
                " Reproductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "donde se hará la Búsqueda.")
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(5, 13)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(25, 15)
        Me.Label187.TabIndex = 1491
        Me.Label187.Text = "11:"
        '
        'SoundFind1
        '
        Me.SoundFind1.AllowDrop = True
        Me.SoundFind1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.SoundFind1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SoundFind1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundFind1.ForeColor = System.Drawing.Color.White
        Me.SoundFind1.Location = New System.Drawing.Point(32, 175)
        Me.SoundFind1.Name = "SoundFind1"
        Me.SoundFind1.Size = New System.Drawing.Size(162, 22)
        Me.SoundFind1.TabIndex = 1500
        Me.SoundFind1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.SoundFind1, "Encontrar Selección.")
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label127.Location = New System.Drawing.Point(29, 152)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(75, 13)
        Me.Label127.TabIndex = 1496
        Me.Label127.Text = "Find Selection:"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(12, 139)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(198, 1)
        Me.Button23.TabIndex = 1499
        Me.Button23.UseVisualStyleBackColor = True
        '
        'SoundFindCheckBox
        '
        Me.SoundFindCheckBox.AutoSize = True
        Me.SoundFindCheckBox.BackColor = System.Drawing.Color.Black
        Me.SoundFindCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoundFindCheckBox.ForeColor = System.Drawing.Color.White
        Me.SoundFindCheckBox.Location = New System.Drawing.Point(183, 153)
        Me.SoundFindCheckBox.Name = "SoundFindCheckBox"
        Me.SoundFindCheckBox.Size = New System.Drawing.Size(12, 11)
        Me.SoundFindCheckBox.TabIndex = 1497
        Me.ToolTip2.SetToolTip(Me.SoundFindCheckBox, "Find Selection on the entered Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Encontrar Selección en el Reproductor Entrado.")
        Me.SoundFindCheckBox.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(11, 208)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(198, 1)
        Me.Button137.TabIndex = 1449
        Me.Button137.UseVisualStyleBackColor = True
        '
        'CompterApplicOpt
        '
        Me.CompterApplicOpt.AutoSize = True
        Me.CompterApplicOpt.BackColor = System.Drawing.Color.Black
        Me.CompterApplicOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CompterApplicOpt.ForeColor = System.Drawing.Color.White
        Me.CompterApplicOpt.Location = New System.Drawing.Point(183, 16)
        Me.CompterApplicOpt.Name = "CompterApplicOpt"
        Me.CompterApplicOpt.Size = New System.Drawing.Size(12, 11)
        Me.CompterApplicOpt.TabIndex = 1426
        Me.ToolTip2.SetToolTip(Me.CompterApplicOpt, "Activate Computer Application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Aplicación de Computadora.")
        Me.CompterApplicOpt.UseVisualStyleBackColor = False
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label139.Location = New System.Drawing.Point(30, 14)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(146, 13)
        Me.Label139.TabIndex = 1427
        Me.Label139.Text = "Access Computer Application:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        '
        'PhotoFindListBox
        '
        Me.PhotoFindListBox.AccessibleDescription = ""
        Me.PhotoFindListBox.AllowDrop = True
        Me.PhotoFindListBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhotoFindListBox.BackColor = System.Drawing.Color.LightSlateGray
        Me.PhotoFindListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhotoFindListBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PhotoFindListBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhotoFindListBox.ForeColor = System.Drawing.Color.White
        Me.PhotoFindListBox.FormattingEnabled = True
        Me.PhotoFindListBox.Location = New System.Drawing.Point(330, 380)
        Me.PhotoFindListBox.Name = "PhotoFindListBox"
        Me.PhotoFindListBox.Size = New System.Drawing.Size(0, 93)
        Me.PhotoFindListBox.TabIndex = 1583
        Me.PhotoFindListBox.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(278, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(572, 568)
        Me.TabControl1.TabIndex = 1582
        Me.ToolTip2.SetToolTip(Me.TabControl1, "Entrar Información de Correo Electrónico.")
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.emailbox1)
        Me.TabPage1.Controls.Add(Me.RemindmeGroupBox1)
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(564, 542)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Fill Information"
        '
        'emailbox1
        '
        Me.emailbox1.BackColor = System.Drawing.Color.Black
        Me.emailbox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.emailbox1.Controls.Add(Me.portsaver)
        Me.emailbox1.Controls.Add(Me.smtpsaver)
        Me.emailbox1.Controls.Add(Me.passwsaver)
        Me.emailbox1.Controls.Add(Me.emailsaver)
        Me.emailbox1.Controls.Add(Me.emailduplicate)
        Me.emailbox1.Controls.Add(Me.port587)
        Me.emailbox1.Controls.Add(Me.smtpgmail)
        Me.emailbox1.Controls.Add(Me.port25)
        Me.emailbox1.Controls.Add(Me.smtpLive)
        Me.emailbox1.Controls.Add(Me.puerto)
        Me.emailbox1.Controls.Add(Me.Label168)
        Me.emailbox1.Controls.Add(Me.txtSubject)
        Me.emailbox1.Controls.Add(Me.rtbmessage)
        Me.emailbox1.Controls.Add(Me.codelabel)
        Me.emailbox1.Controls.Add(Me.Label164)
        Me.emailbox1.Controls.Add(Me.Label165)
        Me.emailbox1.Controls.Add(Me.Label166)
        Me.emailbox1.Controls.Add(Me.Label167)
        Me.emailbox1.Controls.Add(Me.txtPassword)
        Me.emailbox1.Controls.Add(Me.txtServer)
        Me.emailbox1.Controls.Add(Me.txtUsername)
        Me.emailbox1.Controls.Add(Me.txtFrom)
        Me.emailbox1.Controls.Add(Me.Label83)
        Me.emailbox1.Controls.Add(Me.mailhelpbtn)
        Me.emailbox1.Controls.Add(Me.Label169)
        Me.emailbox1.ForeColor = System.Drawing.Color.White
        Me.emailbox1.Location = New System.Drawing.Point(4, 12)
        Me.emailbox1.Name = "emailbox1"
        Me.emailbox1.Size = New System.Drawing.Size(552, 417)
        Me.emailbox1.TabIndex = 1423
        Me.emailbox1.TabStop = False
        Me.emailbox1.Text = "Email Information - Información del Correo Electrónico"
        Me.emailbox1.Visible = False
        '
        'portsaver
        '
        Me.portsaver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.portsaver.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.portsaver.Location = New System.Drawing.Point(430, 84)
        Me.portsaver.Name = "portsaver"
        Me.portsaver.Size = New System.Drawing.Size(10, 10)
        Me.portsaver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.portsaver.TabIndex = 1543
        Me.portsaver.TabStop = False
        Me.ToolTip2.SetToolTip(Me.portsaver, "Save this Port" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar este Puerto.")
        '
        'smtpsaver
        '
        Me.smtpsaver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.smtpsaver.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.smtpsaver.Location = New System.Drawing.Point(430, 61)
        Me.smtpsaver.Name = "smtpsaver"
        Me.smtpsaver.Size = New System.Drawing.Size(10, 10)
        Me.smtpsaver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.smtpsaver.TabIndex = 1542
        Me.smtpsaver.TabStop = False
        Me.ToolTip2.SetToolTip(Me.smtpsaver, "Save Smtp." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el Smtp.")
        '
        'passwsaver
        '
        Me.passwsaver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.passwsaver.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.passwsaver.Location = New System.Drawing.Point(378, 34)
        Me.passwsaver.Name = "passwsaver"
        Me.passwsaver.Size = New System.Drawing.Size(10, 10)
        Me.passwsaver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.passwsaver.TabIndex = 1541
        Me.passwsaver.TabStop = False
        Me.ToolTip2.SetToolTip(Me.passwsaver, "Save Password." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Clave.")
        '
        'emailsaver
        '
        Me.emailsaver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.emailsaver.Image = Global.PELNELIA.My.Resources.Resources.email
        Me.emailsaver.Location = New System.Drawing.Point(163, 34)
        Me.emailsaver.Name = "emailsaver"
        Me.emailsaver.Size = New System.Drawing.Size(13, 13)
        Me.emailsaver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.emailsaver.TabIndex = 1540
        Me.emailsaver.TabStop = False
        Me.ToolTip2.SetToolTip(Me.emailsaver, "Save Email." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Correo Electrónico.")
        '
        'emailduplicate
        '
        Me.emailduplicate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.emailduplicate.Image = Global.PELNELIA.My.Resources.Resources.status_online
        Me.emailduplicate.Location = New System.Drawing.Point(163, 74)
        Me.emailduplicate.Name = "emailduplicate"
        Me.emailduplicate.Size = New System.Drawing.Size(10, 10)
        Me.emailduplicate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.emailduplicate.TabIndex = 1539
        Me.emailduplicate.TabStop = False
        Me.ToolTip2.SetToolTip(Me.emailduplicate, "Use Same As Above." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Usar el Mismo Anotado Arriba.")
        '
        'port587
        '
        Me.port587.Cursor = System.Windows.Forms.Cursors.Hand
        Me.port587.Image = Global.PELNELIA.My.Resources.Resources.bullet_add_1
        Me.port587.Location = New System.Drawing.Point(316, 84)
        Me.port587.Name = "port587"
        Me.port587.Size = New System.Drawing.Size(10, 10)
        Me.port587.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.port587.TabIndex = 1538
        Me.port587.TabStop = False
        Me.ToolTip2.SetToolTip(Me.port587, "Cliquear si el Correo Electrónico es de Gmail.")
        '
        'smtpgmail
        '
        Me.smtpgmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.smtpgmail.Image = Global.PELNELIA.My.Resources.Resources.bullet_add_2
        Me.smtpgmail.Location = New System.Drawing.Point(327, 60)
        Me.smtpgmail.Name = "smtpgmail"
        Me.smtpgmail.Size = New System.Drawing.Size(10, 10)
        Me.smtpgmail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.smtpgmail.TabIndex = 1537
        Me.smtpgmail.TabStop = False
        Me.ToolTip2.SetToolTip(Me.smtpgmail, "Cliquear si el Correo Electrónico es de Gmail.")
        '
        'port25
        '
        Me.port25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.port25.Image = Global.PELNELIA.My.Resources.Resources.bullet_add_2
        Me.port25.Location = New System.Drawing.Point(327, 84)
        Me.port25.Name = "port25"
        Me.port25.Size = New System.Drawing.Size(10, 10)
        Me.port25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.port25.TabIndex = 1536
        Me.port25.TabStop = False
        '
        'smtpLive
        '
        Me.smtpLive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.smtpLive.Image = Global.PELNELIA.My.Resources.Resources.bullet_add_1
        Me.smtpLive.Location = New System.Drawing.Point(316, 60)
        Me.smtpLive.Name = "smtpLive"
        Me.smtpLive.Size = New System.Drawing.Size(10, 10)
        Me.smtpLive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.smtpLive.TabIndex = 1535
        Me.smtpLive.TabStop = False
        Me.ToolTip2.SetToolTip(Me.smtpLive, "Cliquear si el Correo Electrónico es de Hotmail.")
        '
        'puerto
        '
        Me.puerto.BackColor = System.Drawing.Color.Tan
        Me.puerto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.puerto.ForeColor = System.Drawing.Color.White
        Me.puerto.Location = New System.Drawing.Point(444, 80)
        Me.puerto.Name = "puerto"
        Me.puerto.Size = New System.Drawing.Size(97, 20)
        Me.puerto.TabIndex = 4
        Me.puerto.Text = "25"
        Me.puerto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.puerto, "Escribir el Puerto de Salida.")
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(8, 91)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(93, 13)
        Me.Label168.TabIndex = 1434
        Me.Label168.Text = "Subject: / Asunto:"
        '
        'txtSubject
        '
        Me.txtSubject.BackColor = System.Drawing.Color.AntiqueWhite
        Me.txtSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubject.Location = New System.Drawing.Point(8, 107)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(534, 20)
        Me.txtSubject.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.txtSubject, "Escribir el Título del Mensaje.")
        '
        'rtbmessage
        '
        Me.rtbmessage.BackColor = System.Drawing.Color.AntiqueWhite
        Me.rtbmessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtbmessage.Location = New System.Drawing.Point(8, 131)
        Me.rtbmessage.Name = "rtbmessage"
        Me.rtbmessage.Size = New System.Drawing.Size(534, 278)
        Me.rtbmessage.TabIndex = 6
        Me.rtbmessage.Text = ""
        Me.ToolTip2.SetToolTip(Me.rtbmessage, "Escribir el Contenido del Mensaje.")
        '
        'codelabel
        '
        Me.codelabel.AutoSize = True
        Me.codelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codelabel.ForeColor = System.Drawing.Color.Yellow
        Me.codelabel.Location = New System.Drawing.Point(6, 105)
        Me.codelabel.Name = "codelabel"
        Me.codelabel.Size = New System.Drawing.Size(0, 12)
        Me.codelabel.TabIndex = 9
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(314, 26)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(64, 26)
        Me.Label164.TabIndex = 7
        Me.Label164.Text = "Password:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contraseña:"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(342, 59)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(88, 13)
        Me.Label165.TabIndex = 6
        Me.Label165.Text = "Smtp/Proveedor:"
        '
        'Label166
        '
        Me.Label166.AutoSize = True

    End Sub

End Class
