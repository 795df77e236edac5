Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic5))
        '
        'RadioButton85
        '
        Me.RadioButton85.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton85.TabIndex = 24
        Me.RadioButton85.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton85, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton86.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton86.ForeColor = System.Drawing.Color.White
        Me.RadioButton86.Location = New System.Drawing.Point(121, 54)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton86.TabIndex = 25
        Me.RadioButton86.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton86, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton87
        '
        Me.RadioButton87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton87.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton87.ForeColor = System.Drawing.Color.White
        Me.RadioButton87.Location = New System.Drawing.Point(121, 64)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton87.TabIndex = 26
        Me.RadioButton87.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton87, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton88.ForeColor = System.Drawing.Color.White
        Me.RadioButton88.Location = New System.Drawing.Point(121, 74)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton88.TabIndex = 27
        Me.RadioButton88.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton88, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'RadioButton89
        '
        Me.RadioButton89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton89.ForeColor = System.Drawing.Color.White
        Me.RadioButton89.Location = New System.Drawing.Point(121, 84)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(13, 3)
        Me.RadioButton89.TabIndex = 28
        Me.RadioButton89.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton89, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'RadioButton90
        '
        Me.RadioButton90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton90.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton90.ForeColor = System.Drawing.Color.White
        Me.RadioButton90.Location = New System.Drawing.Point(121, 94)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(13, 11)
        Me.RadioButton90.TabIndex = 29
        Me.RadioButton90.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton90, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton91.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton91.ForeColor = System.Drawing.Color.White
        Me.RadioButton91.Location = New System.Drawing.Point(23, 4)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton91.TabIndex = 0
        Me.RadioButton91.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton91, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton92.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton92.ForeColor = System.Drawing.Color.White
        Me.RadioButton92.Location = New System.Drawing.Point(23, 12)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton92.TabIndex = 1
        Me.RadioButton92.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton92, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'RadioButton93
        '
        Me.RadioButton93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton93.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton93.ForeColor = System.Drawing.Color.White
        Me.RadioButton93.Location = New System.Drawing.Point(23, 20)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton93.TabIndex = 2
        Me.RadioButton93.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton93, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton94
        '
        Me.RadioButton94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton94.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton94.ForeColor = System.Drawing.Color.White
        Me.RadioButton94.Location = New System.Drawing.Point(23, 28)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton94.TabIndex = 3
        Me.RadioButton94.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton94, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'RadioButton95
        '
        Me.RadioButton95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton95.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton95.ForeColor = System.Drawing.Color.White
        Me.RadioButton95.Location = New System.Drawing.Point(23, 36)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton95.TabIndex = 4
        Me.RadioButton95.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton95, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton96.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton96.ForeColor = System.Drawing.Color.White
        Me.RadioButton96.Location = New System.Drawing.Point(23, 44)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton96.TabIndex = 5
        Me.RadioButton96.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton96, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'RadioButton97
        '
        Me.RadioButton97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton97.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton97.ForeColor = System.Drawing.Color.White
        Me.RadioButton97.Location = New System.Drawing.Point(23, 52)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton97.TabIndex = 6
        Me.RadioButton97.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton97, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton98.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton98.ForeColor = System.Drawing.Color.White
        Me.RadioButton98.Location = New System.Drawing.Point(23, 60)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton98.TabIndex = 7
        Me.RadioButton98.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton98, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'RadioButton99
        '
        Me.RadioButton99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton99.ForeColor = System.Drawing.Color.White
        Me.RadioButton99.Location = New System.Drawing.Point(23, 68)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton99.TabIndex = 8
        Me.RadioButton99.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton99, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'RadioButton100
        '
        Me.RadioButton100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton100.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton100.ForeColor = System.Drawing.Color.White
        Me.RadioButton100.Location = New System.Drawing.Point(23, 76)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton100.TabIndex = 9
        Me.RadioButton100.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton100, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'RadioButton101
        '
        Me.RadioButton101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton101.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton101.ForeColor = System.Drawing.Color.White
        Me.RadioButton101.Location = New System.Drawing.Point(81, 4)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton101.TabIndex = 10
        Me.RadioButton101.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton101, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'RadioButton102
        '
        Me.RadioButton102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton102.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton102.ForeColor = System.Drawing.Color.White
        Me.RadioButton102.Location = New System.Drawing.Point(81, 12)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton102.TabIndex = 11
        Me.RadioButton102.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton102, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton103.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton103.ForeColor = System.Drawing.Color.White
        Me.RadioButton103.Location = New System.Drawing.Point(81, 20)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton103.TabIndex = 12
        Me.RadioButton103.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton103, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton104.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton104.ForeColor = System.Drawing.Color.White
        Me.RadioButton104.Location = New System.Drawing.Point(81, 28)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton104.TabIndex = 13
        Me.RadioButton104.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton104, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'RadioButton105
        '
        Me.RadioButton105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton105.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton105.ForeColor = System.Drawing.Color.White
        Me.RadioButton105.Location = New System.Drawing.Point(81, 36)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton105.TabIndex = 14
        Me.RadioButton105.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton105, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'RadioButton106
        '
        Me.RadioButton106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton106.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton106.ForeColor = System.Drawing.Color.White
        Me.RadioButton106.Location = New System.Drawing.Point(81, 44)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton106.TabIndex = 15
        Me.RadioButton106.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton106, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'RadioButton107
        '
        Me.RadioButton107.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton107.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton107.ForeColor = System.Drawing.Color.White
        Me.RadioButton107.Location = New System.Drawing.Point(81, 52)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton107.TabIndex = 16
        Me.RadioButton107.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton107, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'RadioButton108
        '
        Me.RadioButton108.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton108.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton108.ForeColor = System.Drawing.Color.White
        Me.RadioButton108.Location = New System.Drawing.Point(81, 60)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton108.TabIndex = 17
        Me.RadioButton108.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton108, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'RadioButton109
        '
        Me.RadioButton109.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton109.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton109.ForeColor = System.Drawing.Color.White
        Me.RadioButton109.Location = New System.Drawing.Point(81, 68)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton109.TabIndex = 18
        Me.RadioButton109.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton109, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'RadioButton110
        '
        Me.RadioButton110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton110.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton110.ForeColor = System.Drawing.Color.White
        Me.RadioButton110.Location = New System.Drawing.Point(81, 76)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton110.TabIndex = 19
        Me.RadioButton110.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton110, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'RadioButton111
        '
        Me.RadioButton111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton111.AutoSize = True
        Me.RadioButton111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton111.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton111.ForeColor = System.Drawing.Color.White
        Me.RadioButton111.Location = New System.Drawing.Point(139, 4)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton111.TabIndex = 20
        Me.RadioButton111.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton111, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'RadioButton112
        '
        Me.RadioButton112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton112.AutoSize = True
        Me.RadioButton112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton112.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton112.ForeColor = System.Drawing.Color.White
        Me.RadioButton112.Location = New System.Drawing.Point(139, 12)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton112.TabIndex = 21
        Me.RadioButton112.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton112, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'RadioButton113
        '
        Me.RadioButton113.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton113.AutoSize = True
        Me.RadioButton113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton113.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton113.ForeColor = System.Drawing.Color.White
        Me.RadioButton113.Location = New System.Drawing.Point(139, 20)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton113.TabIndex = 22
        Me.RadioButton113.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton113, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton113.UseVisualStyleBackColor = True
        '
        'RadioButton114
        '
        Me.RadioButton114.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton114.AutoSize = True
        Me.RadioButton114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton114.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton114.ForeColor = System.Drawing.Color.White
        Me.RadioButton114.Location = New System.Drawing.Point(139, 28)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton114.TabIndex = 23
        Me.RadioButton114.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton114, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton114.UseVisualStyleBackColor = True
        '
        'RadioButton115
        '
        Me.RadioButton115.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton115.AutoSize = True
        Me.RadioButton115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton115.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton115.ForeColor = System.Drawing.Color.White
        Me.RadioButton115.Location = New System.Drawing.Point(139, 36)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton115.TabIndex = 24
        Me.RadioButton115.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton115, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton115.UseVisualStyleBackColor = True
        '
        'RadioButton116
        '
        Me.RadioButton116.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton116.AutoSize = True
        Me.RadioButton116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton116.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton116.ForeColor = System.Drawing.Color.White
        Me.RadioButton116.Location = New System.Drawing.Point(139, 44)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton116.TabIndex = 25
        Me.RadioButton116.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton116, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton116.UseVisualStyleBackColor = True
        '
        'RadioButton117
        '
        Me.RadioButton117.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton117.AutoSize = True
        Me.RadioButton117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton117.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton117.ForeColor = System.Drawing.Color.White
        Me.RadioButton117.Location = New System.Drawing.Point(139, 52)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton117.TabIndex = 26
        Me.RadioButton117.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton117, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton117.UseVisualStyleBackColor = True
        '
        'RadioButton118
        '
        Me.RadioButton118.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton118.AutoSize = True
        Me.RadioButton118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton118.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton118.ForeColor = System.Drawing.Color.White
        Me.RadioButton118.Location = New System.Drawing.Point(139, 60)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton118.TabIndex = 27
        Me.RadioButton118.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton118, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'RadioButton119
        '
        Me.RadioButton119.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton119.AutoSize = True
        Me.RadioButton119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton119.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton119.ForeColor = System.Drawing.Color.White
        Me.RadioButton119.Location = New System.Drawing.Point(139, 68)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton119.TabIndex = 28
        Me.RadioButton119.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton119, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'RadioButton120
        '
        Me.RadioButton120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton120.AutoSize = True
        Me.RadioButton120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton120.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton120.ForeColor = System.Drawing.Color.White
        Me.RadioButton120.Location = New System.Drawing.Point(139, 76)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton120.TabIndex = 29
        Me.RadioButton120.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton120, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'LoadCategory2
        '
        Me.LoadCategory2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCategory2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadCategory2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadCategory2.Image = My.Resources.Resources.Hat_and_Magic_Wand
        Me.LoadCategory2.Location = New System.Drawing.Point(230, 5)
        Me.LoadCategory2.Name = "LoadCategory2"
        Me.LoadCategory2.Size = New System.Drawing.Size(14, 14)
        Me.LoadCategory2.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.LoadCategory2, "Pelnelia to Load the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar los Enlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoadCategory2.UseVisualStyleBackColor = True
        '
        'SiteRefreshCat2
        '
        Me.SiteRefreshCat2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SiteRefreshCat2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SiteRefreshCat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SiteRefreshCat2.Image = My.Resources.Resources.Home
        Me.SiteRefreshCat2.Location = New System.Drawing.Point(5, 5)
        Me.SiteRefreshCat2.Name = "SiteRefreshCat2"
        Me.SiteRefreshCat2.Size = New System.Drawing.Size(12, 14)
        Me.SiteRefreshCat2.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.SiteRefreshCat2, "Pelnelia to Go to Categories Home Page and Refresh the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a l" & _
                "a Página del Principio de Categorías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Actualización de los Enlaces.")
        Me.SiteRefreshCat2.UseVisualStyleBackColor = True
        '
        'PreviousCat
        '
        Me.PreviousCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviousCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousCat.Image = My.Resources.Resources.arrow_left2
        Me.PreviousCat.Location = New System.Drawing.Point(3, 3)
        Me.PreviousCat.Name = "PreviousCat"
        Me.PreviousCat.Size = New System.Drawing.Size(6, 174)
        Me.PreviousCat.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.PreviousCat, "Pelnelia to go to Previous Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Página Anterior de Categorías.")
        Me.PreviousCat.UseVisualStyleBackColor = True
        '
        'NextCat2
        '
        Me.NextCat2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextCat2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextCat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextCat2.Image = My.Resources.Resources.arrow_right2
        Me.NextCat2.Location = New System.Drawing.Point(3, 3)
        Me.NextCat2.Name = "NextCat2"
        Me.NextCat2.Size = New System.Drawing.Size(8, 174)
        Me.NextCat2.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextCat2, "Pelnelia to Change Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar la Página de Categorías.")
        Me.NextCat2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Image = My.Resources.Resources.Hat_and_Magic_Wand
        Me.Button5.Location = New System.Drawing.Point(184, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(10, 6)
        Me.Button5.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.Button5, "Pelnelia to Load the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar los Enlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Image = My.Resources.Resources.Home
        Me.Button6.Location = New System.Drawing.Point(5, 5)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(9, 6)
        Me.Button6.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.Button6, "Pelnelia to Go to Categories Home Page and Refresh the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a l" & _
                "a Página del Principio de Categorías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Actualización de los Enlaces.")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PreviousCat2
        '
        Me.PreviousCat2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousCat2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviousCat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousCat2.Image = My.Resources.Resources.arrow_left2
        Me.PreviousCat2.Location = New System.Drawing.Point(3, 3)
        Me.PreviousCat2.Name = "PreviousCat2"
        Me.PreviousCat2.Size = New System.Drawing.Size(3, 103)
        Me.PreviousCat2.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.PreviousCat2, "Pelnelia to go to Previous Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Página Anterior de Categorías.")
        Me.PreviousCat2.UseVisualStyleBackColor = True
        '
        'NextCat3
        '
        Me.NextCat3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextCat3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextCat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextCat3.Image = My.Resources.Resources.arrow_right2
        Me.NextCat3.Location = New System.Drawing.Point(3, 3)
        Me.NextCat3.Name = "NextCat3"
        Me.NextCat3.Size = New System.Drawing.Size(4, 103)
        Me.NextCat3.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextCat3, "Pelnelia to Change Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar la Página de Categorías.")
        Me.NextCat3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.Hat_and_Magic_Wand
        Me.Button1.Location = New System.Drawing.Point(208, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(12, 4)
        Me.Button1.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.Button1, "Pelnelia to Load the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar los Enlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = My.Resources.Resources.Home
        Me.Button2.Location = New System.Drawing.Point(5, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(11, 4)
        Me.Button2.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.Button2, "Pelnelia to Go to Categories Home Page and Refresh the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a l" & _
                "a Página del Principio de Categorías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Actualización de los Enlaces.")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PreviousCat3
        '
        Me.PreviousCat3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousCat3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviousCat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousCat3.Image = My.Resources.Resources.arrow_left2
        Me.PreviousCat3.Location = New System.Drawing.Point(3, 3)
        Me.PreviousCat3.Name = "PreviousCat3"
        Me.PreviousCat3.Size = New System.Drawing.Size(5, 82)
        Me.PreviousCat3.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.PreviousCat3, "Pelnelia to go to Previous Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Página Anterior de Categorías.")
        Me.PreviousCat3.UseVisualStyleBackColor = True
        '
        'NextCat4
        '
        Me.NextCat4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextCat4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextCat4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextCat4.Image = My.Resources.Resources.arrow_right2
        Me.NextCat4.Location = New System.Drawing.Point(3, 3)
        Me.NextCat4.Name = "NextCat4"
        Me.NextCat4.Size = New System.Drawing.Size(6, 82)
        Me.NextCat4.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextCat4, "Pelnelia to Change Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar la Página de Categorías.")
        Me.NextCat4.UseVisualStyleBackColor = True
        '
        'OpenTools
        '
        Me.OpenTools.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OpenTools.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenTools.Image = My.Resources.Resources.hammer_screwdriver
        Me.OpenTools.Location = New System.Drawing.Point(352, 5)
        Me.OpenTools.Name = "OpenTools"
        Me.OpenTools.Size = New System.Drawing.Size(24, 29)
        Me.OpenTools.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.OpenTools, "Load the Configuration Tools." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar las Herramientas de Co" & _
                "nfiguración." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.OpenTools.UseVisualStyleBackColor = True
        '
        'PdfFileOpen
        '
        Me.PdfFileOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PdfFileOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfFileOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PdfFileOpen.Image = My.Resources.Resources.pdf
        Me.PdfFileOpen.Location = New System.Drawing.Point(5, 5)
        Me.PdfFileOpen.Name = "PdfFileOpen"
        Me.PdfFileOpen.Size = New System.Drawing.Size(23, 29)
        Me.PdfFileOpen.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.PdfFileOpen, "Open a PDF file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Abrir un Archivo de Formato PDF.")
        Me.PdfFileOpen.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Image = My.Resources.Resources.arrow_left2
        Me.Button7.Location = New System.Drawing.Point(3, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(17, 306)
        Me.Button7.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.Button7, "Pelnelia to Go to Previous Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Diapositiva Anteri" & _
                "or.")
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Image = My.Resources.Resources.arrow_right2
        Me.Button8.Location = New System.Drawing.Point(3, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(18, 306)
        Me.Button8.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.Button8, "Pelnelia to Go to Next Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Diapositiva Sigu" & _
                "iente.")
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(16, 359)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 21)
        Me.Label5.TabIndex = 1256
        Me.ToolTip1.SetToolTip(Me.Label5, "Slides Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Diapositivas.")
        '
        'pdfCurrentfile
        '
        Me.pdfCurrentfile.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdfCurrentfile.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdfCurrentfile.ForeColor = System.Drawing.Color.Maroon
        Me.pdfCurrentfile.Location = New System.Drawing.Point(36, 6)
        Me.pdfCurrentfile.Name = "pdfCurrentfile"
        Me.pdfCurrentfile.ReadOnly = True
        Me.pdfCurrentfile.Size = New System.Drawing.Size(308, 27)
        Me.pdfCurrentfile.TabIndex = 1257
        Me.ToolTip1.SetToolTip(Me.pdfCurrentfile, "Pdf document Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dirección del Documento de Formato PDF.")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(662, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 487)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 482)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(662, 5)
        Me.Panel2.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 1000
        '
        'AxAcroPDF1
        '
        Me.AxAcroPDF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxAcroPDF1.Enabled = True
        Me.AxAcroPDF1.Location = New System.Drawing.Point(36, 42)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.OcxState = CType(resources.GetObject("AxAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxAcroPDF1.Size = New System.Drawing.Size(308, 312)
        Me.AxAcroPDF1.TabIndex = 9
        '
        'PelneliaFileExplorer
        '
        Me.PelneliaFileExplorer.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.PelneliaFileExplorer.ColumnCount = 3
        Me.PelneliaFileExplorer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88!))
        Me.PelneliaFileExplorer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23!))
        Me.PelneliaFileExplorer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.89!))
        Me.PelneliaFileExplorer.Controls.Add(Me.GoBack, 0, 0)
        Me.PelneliaFileExplorer.Controls.Add(Me.WebBrowser3, 1, 1)
        Me.PelneliaFileExplorer.Controls.Add(Me.GoFoward, 2, 0)
        Me.PelneliaFileExplorer.Controls.Add(Me.FileExlporerTxt, 1, 0)
        Me.PelneliaFileExplorer.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PelneliaFileExplorer.Location = New System.Drawing.Point(349, 10)
        Me.PelneliaFileExplorer.Name = "PelneliaFileExplorer"
        Me.PelneliaFileExplorer.RowCount = 2
        Me.PelneliaFileExplorer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.11!))
        Me.PelneliaFileExplorer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89!))
        Me.PelneliaFileExplorer.Size = New System.Drawing.Size(100, 100)
        Me.PelneliaFileExplorer.TabIndex = 1251
        Me.PelneliaFileExplorer.Visible = False
        '
        'FileExlporerTxt
        '
        Me.FileExlporerTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileExlporerTxt.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileExlporerTxt.Location = New System.Drawing.Point(14, 5)
        Me.FileExlporerTxt.Name = "FileExlporerTxt"
        Me.FileExlporerTxt.Size = New System.Drawing.Size(71, 33)
        Me.FileExlporerTxt.TabIndex = 28
        '
        'SpeechModule
        '
        Me.SpeechModule.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.SpeechModule.ColumnCount = 3
        Me.SpeechModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88!))
        Me.SpeechModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23!))
        Me.SpeechModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.89!))
        Me.SpeechModule.Controls.Add(Me.Label3, 1, 0)
        Me.SpeechModule.Controls.Add(Me.ReadTextInReader, 0, 0)
        Me.SpeechModule.Controls.Add(Me.NewsReadertxt, 1, 1)
        Me.SpeechModule.Controls.Add(Me.TextReaderClear, 2, 0)
        Me.SpeechModule.Cursor = System.Windows.Forms.Cursors.Cross
        Me.SpeechModule.Location = New System.Drawing.Point(243, 10)
        Me.SpeechModule.Name = "SpeechModule"
        Me.SpeechModule.RowCount = 2
        Me.SpeechModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.11!))
        Me.SpeechModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89!))
        Me.SpeechModule.Size = New System.Drawing.Size(100, 100)
        Me.SpeechModule.TabIndex = 1252
        Me.SpeechModule.Visible = False
        '
        'WebPreviewDisplay
        '
        Me.WebPreviewDisplay.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.WebPreviewDisplay.ColumnCount = 3
        Me.WebPreviewDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.WebPreviewDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.WebPreviewDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.WebPreviewDisplay.Controls.Add(Me.PelneliaGo, 2, 0)
        Me.WebPreviewDisplay.Controls.Add(Me.WebGoHome, 0, 0)
        Me.WebPreviewDisplay.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.WebPreviewDisplay.Controls.Add(Me.CurrentWebPageDisp, 1, 0)
        Me.WebPreviewDisplay.Controls.Add(Me.TableLayoutPanel2, 2, 1)
        Me.WebPreviewDisplay.Controls.Add(Me.WebBrowser1, 1, 1)
        Me.WebPreviewDisplay.Cursor = System.Windows.Forms.Cursors.Cross
        Me.WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebPreviewDisplay.Location = New System.Drawing.Point(5, 5)
        Me.WebPreviewDisplay.Name = "WebPreviewDisplay"
        Me.WebPreviewDisplay.RowCount = 2
        Me.WebPreviewDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.WebPreviewDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.WebPreviewDisplay.Size = New System.Drawing.Size(657, 477)
        Me.WebPreviewDisplay.TabIndex = 1253
        Me.WebPreviewDisplay.Visible = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.WebGoBackWard, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 54)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 418.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(45, 418)
        Me.TableLayoutPanel3.TabIndex = 1252
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.WebGoFoward, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(606, 54)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 418.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(46, 418)
        Me.TableLayoutPanel2.TabIndex = 1251
        '
        'CategorySelection
        '
        Me.CategorySelection.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
    End Sub

End Class
