Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports AxSHDocVw
Imports System.IO.Ports
Imports System.Threading.Thread
Imports Excel = Microsoft.Office.Interop.Excel
Imports WMPLib
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices.Marshal
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Windows.Forms
Imports System.Diagnostics
Imports System.Diagnostics.Process

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart25()
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc8, 8, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc7, 7, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc6, 6, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc5, 5, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc4, 4, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc3, 3, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc2, 2, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.LoadPlayerAplc1, 1, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.Label1273, 0, 0)
        Me.PlayerAppsPanel.Controls.Add(Me.Label1274, 0, 1)
        Me.PlayerAppsPanel.Location = New System.Drawing.Point(5, 21)
        Me.PlayerAppsPanel.Name = "PlayerAppsPanel"
        Me.PlayerAppsPanel.RowCount = 3
        Me.PlayerAppsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.PlayerAppsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PlayerAppsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PlayerAppsPanel.Size = New System.Drawing.Size(0, 66)
        Me.PlayerAppsPanel.TabIndex = 1536
        '
        'ClosePlayerAppl8
        '
        Me.ClosePlayerAppl8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl8.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl8.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl8.Location = New System.Drawing.Point(11, 34)
        Me.ClosePlayerAppl8.Name = "ClosePlayerAppl8"
        Me.ClosePlayerAppl8.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl8.TabIndex = 1577
        Me.ClosePlayerAppl8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl8, "Click to Close Player App 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ClosePlayerAppl7
        '
        Me.ClosePlayerAppl7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl7.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl7.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl7.Location = New System.Drawing.Point(10, 34)
        Me.ClosePlayerAppl7.Name = "ClosePlayerAppl7"
        Me.ClosePlayerAppl7.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl7.TabIndex = 1576
        Me.ClosePlayerAppl7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl7, "Click to Close Player App 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ClosePlayerAppl6
        '
        Me.ClosePlayerAppl6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl6.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl6.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl6.Location = New System.Drawing.Point(9, 34)
        Me.ClosePlayerAppl6.Name = "ClosePlayerAppl6"
        Me.ClosePlayerAppl6.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl6.TabIndex = 1575
        Me.ClosePlayerAppl6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl6, "Click to Close Player App 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ClosePlayerAppl5
        '
        Me.ClosePlayerAppl5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl5.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl5.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl5.Location = New System.Drawing.Point(8, 34)
        Me.ClosePlayerAppl5.Name = "ClosePlayerAppl5"
        Me.ClosePlayerAppl5.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl5.TabIndex = 1574
        Me.ClosePlayerAppl5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl5, "Click to Close Player App 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ClosePlayerAppl4
        '
        Me.ClosePlayerAppl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl4.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl4.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl4.Location = New System.Drawing.Point(7, 34)
        Me.ClosePlayerAppl4.Name = "ClosePlayerAppl4"
        Me.ClosePlayerAppl4.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl4.TabIndex = 1573
        Me.ClosePlayerAppl4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl4, "Click to Close Player App 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ClosePlayerAppl3
        '
        Me.ClosePlayerAppl3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl3.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl3.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl3.Location = New System.Drawing.Point(6, 34)
        Me.ClosePlayerAppl3.Name = "ClosePlayerAppl3"
        Me.ClosePlayerAppl3.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl3.TabIndex = 1572
        Me.ClosePlayerAppl3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl3, "Click to Close Player App 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ClosePlayerAppl2
        '
        Me.ClosePlayerAppl2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl2.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl2.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl2.Location = New System.Drawing.Point(5, 34)
        Me.ClosePlayerAppl2.Name = "ClosePlayerAppl2"
        Me.ClosePlayerAppl2.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl2.TabIndex = 1571
        Me.ClosePlayerAppl2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl2, "Click to Close Player App 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 2.")
        '
        'ClosePlayerAppl1
        '
        Me.ClosePlayerAppl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClosePlayerAppl1.BackColor = System.Drawing.Color.Transparent
        Me.ClosePlayerAppl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePlayerAppl1.Image = My.Resources.Resources.cancel
        Me.ClosePlayerAppl1.Location = New System.Drawing.Point(4, 34)
        Me.ClosePlayerAppl1.Name = "ClosePlayerAppl1"
        Me.ClosePlayerAppl1.Size = New System.Drawing.Size(1, 14)
        Me.ClosePlayerAppl1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePlayerAppl1.TabIndex = 1570
        Me.ClosePlayerAppl1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ClosePlayerAppl1, "Click to Close Player App 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc8
        '
        Me.LoadPlayerAplc8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc8.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc8.Image = My.Resources.Resources.user_silhouette
        Me.LoadPlayerAplc8.Location = New System.Drawing.Point(11, 8)
        Me.LoadPlayerAplc8.Name = "LoadPlayerAplc8"
        Me.LoadPlayerAplc8.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc8.TabIndex = 1454
        Me.LoadPlayerAplc8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc8, "Click to Run on Player App 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc7
        '
        Me.LoadPlayerAplc7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc7.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc7.Image = My.Resources.Resources.user_business_boss
        Me.LoadPlayerAplc7.Location = New System.Drawing.Point(10, 8)
        Me.LoadPlayerAplc7.Name = "LoadPlayerAplc7"
        Me.LoadPlayerAplc7.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc7.TabIndex = 1453
        Me.LoadPlayerAplc7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc7, "Click to Run on Player App 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc6
        '
        Me.LoadPlayerAplc6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc6.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc6.Image = My.Resources.Resources.user_thief_baldie
        Me.LoadPlayerAplc6.Location = New System.Drawing.Point(9, 8)
        Me.LoadPlayerAplc6.Name = "LoadPlayerAplc6"
        Me.LoadPlayerAplc6.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc6.TabIndex = 1452
        Me.LoadPlayerAplc6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc6, "Click to Run on Player App 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc5
        '
        Me.LoadPlayerAplc5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc5.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc5.Image = My.Resources.Resources.user_thief
        Me.LoadPlayerAplc5.Location = New System.Drawing.Point(8, 8)
        Me.LoadPlayerAplc5.Name = "LoadPlayerAplc5"
        Me.LoadPlayerAplc5.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc5.TabIndex = 1451
        Me.LoadPlayerAplc5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc5, "Click to Run on Player App 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc4
        '
        Me.LoadPlayerAplc4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc4.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc4.Image = My.Resources.Resources.user_black_female
        Me.LoadPlayerAplc4.Location = New System.Drawing.Point(7, 8)
        Me.LoadPlayerAplc4.Name = "LoadPlayerAplc4"
        Me.LoadPlayerAplc4.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc4.TabIndex = 1450
        Me.LoadPlayerAplc4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc4, "Click to Run on Player App 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc3
        '
        Me.LoadPlayerAplc3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc3.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc3.Image = My.Resources.Resources.user_business
        Me.LoadPlayerAplc3.Location = New System.Drawing.Point(6, 8)
        Me.LoadPlayerAplc3.Name = "LoadPlayerAplc3"
        Me.LoadPlayerAplc3.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc3.TabIndex = 1449
        Me.LoadPlayerAplc3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc3, "Click to Run on Player App 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc2
        '
        Me.LoadPlayerAplc2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc2.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc2.Image = My.Resources.Resources.user_female
        Me.LoadPlayerAplc2.Location = New System.Drawing.Point(5, 8)
        Me.LoadPlayerAplc2.Name = "LoadPlayerAplc2"
        Me.LoadPlayerAplc2.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc2.TabIndex = 1448
        Me.LoadPlayerAplc2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc2, "Click to Run on Player App 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadPlayerAplc1
        '
        Me.LoadPlayerAplc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPlayerAplc1.BackColor = System.Drawing.Color.Transparent
        Me.LoadPlayerAplc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadPlayerAplc1.Image = My.Resources.Resources.user
        Me.LoadPlayerAplc1.Location = New System.Drawing.Point(4, 8)
        Me.LoadPlayerAplc1.Name = "LoadPlayerAplc1"
        Me.LoadPlayerAplc1.Size = New System.Drawing.Size(1, 15)
        Me.LoadPlayerAplc1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadPlayerAplc1.TabIndex = 1223
        Me.LoadPlayerAplc1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LoadPlayerAplc1, "Click to Run on Player App 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 1.")
        '
        'Label1273
        '
        Me.Label1273.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1273.AutoSize = True
        Me.Label1273.ForeColor = System.Drawing.Color.White
        Me.Label1273.Location = New System.Drawing.Point(4, 9)
        Me.Label1273.Name = "Label1273"
        Me.Label1273.Size = New System.Drawing.Size(1, 13)
        Me.Label1273.TabIndex = 1568
        Me.Label1273.Text = "Load Player App:"
        '
        'Label1274
        '
        Me.Label1274.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1274.AutoSize = True
        Me.Label1274.ForeColor = System.Drawing.Color.White
        Me.Label1274.Location = New System.Drawing.Point(4, 34)
        Me.Label1274.Name = "Label1274"
        Me.Label1274.Size = New System.Drawing.Size(1, 13)
        Me.Label1274.TabIndex = 1569
        Me.Label1274.Text = "Close Player App:"
        '
        'TabPage72
        '
        Me.TabPage72.BackColor = System.Drawing.Color.Black
        Me.TabPage72.Controls.Add(Me.TableLayoutPanel43)
        Me.TabPage72.Location = New System.Drawing.Point(4, 22)
        Me.TabPage72.Name = "TabPage72"
        Me.TabPage72.Size = New System.Drawing.Size(845, 108)
        Me.TabPage72.TabIndex = 9
        Me.TabPage72.Text = "Collage Pop Out Picture Frames 1-8"
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel43.ColumnCount = 9
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame8, 8, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame7, 7, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame6, 6, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame5, 5, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame4, 4, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame3, 3, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.AddFadePicEffLabel, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame2, 2, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrame1, 1, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect1, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect2, 2, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect3, 3, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect4, 4, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect5, 5, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect6, 6, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect7, 7, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.AddEffect8, 8, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label1224, 0, 2)
        Me.TableLayoutPanel43.Controls.Add(Me.Label1221, 0, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose1, 1, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose2, 2, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose3, 3, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose4, 4, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose5, 5, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose6, 6, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose7, 7, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.CollageFrameClose8, 8, 3)
        Me.TableLayoutPanel43.Controls.Add(Me.Label1040, 0, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans1, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans2, 2, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans3, 3, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans4, 4, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans5, 5, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans6, 6, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans7, 7, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.CreatPicTrans8, 8, 1)
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(5, 9)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 4
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(833, 90)
        Me.TableLayoutPanel43.TabIndex = 1535
        '
        'CollageFrame8
        '
        Me.CollageFrame8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame8.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame8.Image = My.Resources.Resources.picture
        Me.CollageFrame8.Location = New System.Drawing.Point(781, 48)
        Me.CollageFrame8.Name = "CollageFrame8"
        Me.CollageFrame8.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame8.TabIndex = 1454
        Me.CollageFrame8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame8, "Click to Open Pop Out Picture 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 8.")
        '
        'CollageFrame7
        '
        Me.CollageFrame7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame7.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame7.Image = My.Resources.Resources.picture
        Me.CollageFrame7.Location = New System.Drawing.Point(692, 48)
        Me.CollageFrame7.Name = "CollageFrame7"
        Me.CollageFrame7.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame7.TabIndex = 1453
        Me.CollageFrame7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame7, "Click to Open Pop Out Picture 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 7.")
        '
        'CollageFrame6
        '
        Me.CollageFrame6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame6.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame6.Image = My.Resources.Resources.picture
        Me.CollageFrame6.Location = New System.Drawing.Point(604, 48)
        Me.CollageFrame6.Name = "CollageFrame6"
        Me.CollageFrame6.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame6.TabIndex = 1452
        Me.CollageFrame6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame6, "Click to Open Pop Out Picture 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 6.")
        '
        'CollageFrame5
        '
        Me.CollageFrame5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame5.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame5.Image = My.Resources.Resources.picture
        Me.CollageFrame5.Location = New System.Drawing.Point(516, 48)
        Me.CollageFrame5.Name = "CollageFrame5"
        Me.CollageFrame5.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame5.TabIndex = 1451
        Me.CollageFrame5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame5, "Click to Open Pop Out Picture 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 5.")
        '
        'CollageFrame4
        '
        Me.CollageFrame4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame4.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame4.Image = My.Resources.Resources.picture
        Me.CollageFrame4.Location = New System.Drawing.Point(428, 48)
        Me.CollageFrame4.Name = "CollageFrame4"
        Me.CollageFrame4.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame4.TabIndex = 1450
        Me.CollageFrame4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame4, "Click to Open Pop Out Picture 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 4.")
        '
        'CollageFrame3
        '
        Me.CollageFrame3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame3.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame3.Image = My.Resources.Resources.picture
        Me.CollageFrame3.Location = New System.Drawing.Point(340, 48)
        Me.CollageFrame3.Name = "CollageFrame3"
        Me.CollageFrame3.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame3.TabIndex = 1449
        Me.CollageFrame3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame3, "Click to Open Pop Out Picture 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 3.")
        '
        'AddFadePicEffLabel
        '
        Me.AddFadePicEffLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AddFadePicEffLabel.AutoSize = True
        Me.AddFadePicEffLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AddFadePicEffLabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFadePicEffLabel.ForeColor = System.Drawing.Color.White
        Me.AddFadePicEffLabel.Location = New System.Drawing.Point(4, 5)
        Me.AddFadePicEffLabel.Name = "AddFadePicEffLabel"
        Me.AddFadePicEffLabel.Size = New System.Drawing.Size(119, 13)
        Me.AddFadePicEffLabel.TabIndex = 1532
        Me.AddFadePicEffLabel.Text = "Run Time Fading Effects:"
        Me.ToolTip1.SetToolTip(Me.AddFadePicEffLabel, "Añadir Efectos.")
        '
        'CollageFrame2
        '
        Me.CollageFrame2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame2.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame2.Image = My.Resources.Resources.picture
        Me.CollageFrame2.Location = New System.Drawing.Point(252, 48)
        Me.CollageFrame2.Name = "CollageFrame2"
        Me.CollageFrame2.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame2.TabIndex = 1448
        Me.CollageFrame2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame2, "Click to Open Pop Out Picture 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 2.")
        '
        'CollageFrame1
        '
        Me.CollageFrame1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrame1.BackColor = System.Drawing.Color.Transparent
        Me.CollageFrame1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrame1.Image = My.Resources.Resources.picture
        Me.CollageFrame1.Location = New System.Drawing.Point(164, 48)
        Me.CollageFrame1.Name = "CollageFrame1"
        Me.CollageFrame1.Size = New System.Drawing.Size(13, 14)
        Me.CollageFrame1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageFrame1.TabIndex = 1223
        Me.CollageFrame1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrame1, "Click to Open Pop Out Picture 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Visualizar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 1.")
        '
        'AddEffect1
        '
        Me.AddEffect1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect1.AutoSize = True
        Me.AddEffect1.Enabled = False
        Me.AddEffect1.FlatAppearance.BorderSize = 0
        Me.AddEffect1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect1.ForeColor = System.Drawing.Color.White
        Me.AddEffect1.Location = New System.Drawing.Point(164, 6)
        Me.AddEffect1.Name = "AddEffect1"
        Me.AddEffect1.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect1.TabIndex = 1540
        Me.ToolTip2.SetToolTip(Me.AddEffect1, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 1.")
        Me.AddEffect1.UseVisualStyleBackColor = True
        '
        'AddEffect2
        '
        Me.AddEffect2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect2.AutoSize = True
        Me.AddEffect2.Enabled = False
        Me.AddEffect2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect2.ForeColor = System.Drawing.Color.White
        Me.AddEffect2.Location = New System.Drawing.Point(252, 6)
        Me.AddEffect2.Name = "AddEffect2"
        Me.AddEffect2.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect2.TabIndex = 1541
        Me.ToolTip2.SetToolTip(Me.AddEffect2, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect2.UseVisualStyleBackColor = True
        '
        'AddEffect3
        '
        Me.AddEffect3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect3.AutoSize = True
        Me.AddEffect3.Enabled = False
        Me.AddEffect3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect3.ForeColor = System.Drawing.Color.White
        Me.AddEffect3.Location = New System.Drawing.Point(340, 6)
        Me.AddEffect3.Name = "AddEffect3"
        Me.AddEffect3.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect3.TabIndex = 1542
        Me.ToolTip2.SetToolTip(Me.AddEffect3, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect3.UseVisualStyleBackColor = True
        '
        'AddEffect4
        '
        Me.AddEffect4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect4.AutoSize = True
        Me.AddEffect4.Enabled = False
        Me.AddEffect4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect4.ForeColor = System.Drawing.Color.White
        Me.AddEffect4.Location = New System.Drawing.Point(428, 6)
        Me.AddEffect4.Name = "AddEffect4"
        Me.AddEffect4.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect4.TabIndex = 1543
        Me.ToolTip2.SetToolTip(Me.AddEffect4, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect4.UseVisualStyleBackColor = True
        '
        'AddEffect5
        '
        Me.AddEffect5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect5.AutoSize = True
        Me.AddEffect5.Enabled = False
        Me.AddEffect5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect5.ForeColor = System.Drawing.Color.White
        Me.AddEffect5.Location = New System.Drawing.Point(516, 6)
        Me.AddEffect5.Name = "AddEffect5"
        Me.AddEffect5.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect5.TabIndex = 1544
        Me.ToolTip2.SetToolTip(Me.AddEffect5, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect5.UseVisualStyleBackColor = True
        '
        'AddEffect6
        '
        Me.AddEffect6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect6.AutoSize = True
        Me.AddEffect6.BackColor = System.Drawing.Color.Black
        Me.AddEffect6.Enabled = False
        Me.AddEffect6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect6.ForeColor = System.Drawing.Color.White
        Me.AddEffect6.Location = New System.Drawing.Point(604, 6)
        Me.AddEffect6.Name = "AddEffect6"
        Me.AddEffect6.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect6.TabIndex = 1545
        Me.ToolTip2.SetToolTip(Me.AddEffect6, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect6.UseVisualStyleBackColor = False
        '
        'AddEffect7
        '
        Me.AddEffect7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect7.AutoSize = True
        Me.AddEffect7.BackColor = System.Drawing.Color.Black
        Me.AddEffect7.Enabled = False
        Me.AddEffect7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect7.ForeColor = System.Drawing.Color.White
        Me.AddEffect7.Location = New System.Drawing.Point(692, 6)
        Me.AddEffect7.Name = "AddEffect7"
        Me.AddEffect7.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect7.TabIndex = 1546
        Me.ToolTip2.SetToolTip(Me.AddEffect7, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect7.UseVisualStyleBackColor = False
        '
        'AddEffect8
        '
        Me.AddEffect8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddEffect8.AutoSize = True
        Me.AddEffect8.BackColor = System.Drawing.Color.Black
        Me.AddEffect8.Enabled = False
        Me.AddEffect8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEffect8.ForeColor = System.Drawing.Color.White
        Me.AddEffect8.Location = New System.Drawing.Point(781, 6)
        Me.AddEffect8.Name = "AddEffect8"
        Me.AddEffect8.Size = New System.Drawing.Size(12, 11)
        Me.AddEffect8.TabIndex = 1547
        Me.ToolTip2.SetToolTip(Me.AddEffect8, "Seleccione Aquí Para Añadir Efectos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al Cuadro de Creación de Fotografía 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddEffect8.UseVisualStyleBackColor = False
        '
        'Label1224
        '
        Me.Label1224.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1224.AutoSize = True
        Me.Label1224.ForeColor = System.Drawing.Color.White
        Me.Label1224.Location = New System.Drawing.Point(4, 49)
        Me.Label1224.Name = "Label1224"
        Me.Label1224.Size = New System.Drawing.Size(108, 13)
        Me.Label1224.TabIndex = 1551
        Me.Label1224.Text = "Open Picture Frames:"
        '
        'Label1221
        '
        Me.Label1221.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1221.AutoSize = True
        Me.Label1221.ForeColor = System.Drawing.Color.White
        Me.Label1221.Location = New System.Drawing.Point(4, 71)
        Me.Label1221.Name = "Label1221"
        Me.Label1221.Size = New System.Drawing.Size(109, 13)
        Me.Label1221.TabIndex = 1552
        Me.Label1221.Text = "Close Picture Frames:"
        '
        'CollageFrameClose1
        '
        Me.CollageFrameClose1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose1.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose1.Location = New System.Drawing.Point(162, 70)
        Me.CollageFrameClose1.Name = "CollageFrameClose1"
        Me.CollageFrameClose1.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose1.TabIndex = 1553
        Me.CollageFrameClose1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose1, "Click to Close Pop Out Picture 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 1.")
        '
        'CollageFrameClose2
        '
        Me.CollageFrameClose2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose2.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose2.Location = New System.Drawing.Point(250, 70)
        Me.CollageFrameClose2.Name = "CollageFrameClose2"
        Me.CollageFrameClose2.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose2.TabIndex = 1554
        Me.CollageFrameClose2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose2, "Click to Close Pop Out Picture 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CollageFrameClose3
        '
        Me.CollageFrameClose3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose3.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose3.Location = New System.Drawing.Point(338, 70)
        Me.CollageFrameClose3.Name = "CollageFrameClose3"
        Me.CollageFrameClose3.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose3.TabIndex = 1555
        Me.CollageFrameClose3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose3, "Click to Close Pop Out Picture 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CollageFrameClose4
        '
        Me.CollageFrameClose4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose4.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose4.Location = New System.Drawing.Point(426, 70)
        Me.CollageFrameClose4.Name = "CollageFrameClose4"
        Me.CollageFrameClose4.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose4.TabIndex = 1556
        Me.CollageFrameClose4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose4, "Click to Close Pop Out Picture 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CollageFrameClose5
        '
        Me.CollageFrameClose5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose5.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose5.Location = New System.Drawing.Point(514, 70)
        Me.CollageFrameClose5.Name = "CollageFrameClose5"
        Me.CollageFrameClose5.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose5.TabIndex = 1557
        Me.CollageFrameClose5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose5, "Click to Close Pop Out Picture 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CollageFrameClose6
        '
        Me.CollageFrameClose6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose6.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose6.Location = New System.Drawing.Point(602, 70)
        Me.CollageFrameClose6.Name = "CollageFrameClose6"
        Me.CollageFrameClose6.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose6.TabIndex = 1558
        Me.CollageFrameClose6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose6, "Click to Close Pop Out Picture 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CollageFrameClose7
        '
        Me.CollageFrameClose7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose7.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose7.Location = New System.Drawing.Point(690, 70)
        Me.CollageFrameClose7.Name = "CollageFrameClose7"
        Me.CollageFrameClose7.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose7.TabIndex = 1559
        Me.CollageFrameClose7.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose7, "Click to Close Pop Out Picture 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CollageFrameClose8
        '
        Me.CollageFrameClose8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageFrameClose8.BackgroundImage = My.Resources.Resources.cancel
        Me.CollageFrameClose8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageFrameClose8.Location = New System.Drawing.Point(779, 70)
        Me.CollageFrameClose8.Name = "CollageFrameClose8"
        Me.CollageFrameClose8.Size = New System.Drawing.Size(16, 16)
        Me.CollageFrameClose8.TabIndex = 1560
        Me.CollageFrameClose8.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageFrameClose8, "Click to Close Pop Out Picture 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí p" & _
                "ara Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1040
        '
        Me.Label1040.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1040.AutoSize = True
        Me.Label1040.ForeColor = System.Drawing.Color.White
        Me.Label1040.Location = New System.Drawing.Point(4, 27)
        Me.Label1040.Name = "Label1040"
        Me.Label1040.Size = New System.Drawing.Size(70, 13)
        Me.Label1040.TabIndex = 1561
        Me.Label1040.Text = "Transparency"
        '
        'CreatPicTrans1
        '
        Me.CreatPicTrans1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans1.AutoSize = True
        Me.CreatPicTrans1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans1.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans1.Location = New System.Drawing.Point(164, 28)
        Me.CreatPicTrans1.Name = "CreatPicTrans1"
        Me.CreatPicTrans1.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans1.TabIndex = 1562
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans1, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans1.UseVisualStyleBackColor = True
        '
        'CreatPicTrans2
        '
        Me.CreatPicTrans2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans2.AutoSize = True
        Me.CreatPicTrans2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans2.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans2.Location = New System.Drawing.Point(252, 28)
        Me.CreatPicTrans2.Name = "CreatPicTrans2"
        Me.CreatPicTrans2.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans2.TabIndex = 1563
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans2, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans2.UseVisualStyleBackColor = True
        '
        'CreatPicTrans3
        '
        Me.CreatPicTrans3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans3.AutoSize = True
        Me.CreatPicTrans3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans3.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans3.Location = New System.Drawing.Point(340, 28)
        Me.CreatPicTrans3.Name = "CreatPicTrans3"
        Me.CreatPicTrans3.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans3.TabIndex = 1564
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans3, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans3.UseVisualStyleBackColor = True
        '
        'CreatPicTrans4
        '
        Me.CreatPicTrans4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans4.AutoSize = True
        Me.CreatPicTrans4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans4.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans4.Location = New System.Drawing.Point(428, 28)
        Me.CreatPicTrans4.Name = "CreatPicTrans4"
        Me.CreatPicTrans4.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans4.TabIndex = 1565
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans4, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans4.UseVisualStyleBackColor = True
        '
        'CreatPicTrans5
        '
        Me.CreatPicTrans5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans5.AutoSize = True
        Me.CreatPicTrans5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans5.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans5.Location = New System.Drawing.Point(516, 28)
        Me.CreatPicTrans5.Name = "CreatPicTrans5"
        Me.CreatPicTrans5.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans5.TabIndex = 1566
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans5, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans5.UseVisualStyleBackColor = True
        '
        'CreatPicTrans6
        '
        Me.CreatPicTrans6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans6.AutoSize = True
        Me.CreatPicTrans6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans6.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans6.Location = New System.Drawing.Point(604, 28)
        Me.CreatPicTrans6.Name = "CreatPicTrans6"
        Me.CreatPicTrans6.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans6.TabIndex = 1567
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans6, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans6.UseVisualStyleBackColor = True
        '
        'CreatPicTrans7
        '
        Me.CreatPicTrans7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans7.AutoSize = True
        Me.CreatPicTrans7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans7.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans7.Location = New System.Drawing.Point(692, 28)
        Me.CreatPicTrans7.Name = "CreatPicTrans7"
        Me.CreatPicTrans7.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans7.TabIndex = 1568
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans7, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans7.UseVisualStyleBackColor = True
        '
        'CreatPicTrans8
        '
        Me.CreatPicTrans8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CreatPicTrans8.AutoSize = True
        Me.CreatPicTrans8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatPicTrans8.ForeColor = System.Drawing.Color.White
        Me.CreatPicTrans8.Location = New System.Drawing.Point(781, 28)
        Me.CreatPicTrans8.Name = "CreatPicTrans8"
        Me.CreatPicTrans8.Size = New System.Drawing.Size(12, 11)
        Me.CreatPicTrans8.TabIndex = 1569
        Me.ToolTip1.SetToolTip(Me.CreatPicTrans8, "Activate Transparency Effect" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Pop Out Picture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Activar Effecto de Transparencia en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Cuadro Saltante 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CreatPicTrans8.UseVisualStyleBackColor = True
        '
        'TabPage73
        '
        Me.TabPage73.BackColor = System.Drawing.Color.Black
        Me.TabPage73.Controls.Add(Me.TableLayoutPanel48)
        Me.TabPage73.Location = New System.Drawing.Point(4, 22)
        Me.TabPage73.Name = "TabPage73"
        Me.TabPage73.Size = New System.Drawing.Size(845, 108)
        Me.TabPage73.TabIndex = 10
        Me.TabPage73.Text = "Collage Pop Out Text Frames 1-8"
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel48.ColumnCount = 9
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame8, 8, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame7, 7, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame6, 6, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame5, 5, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame4, 4, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame3, 3, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.AddFadeTxtEffLabel, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame2, 2, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrame1, 1, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt1, 1, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt2, 2, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt3, 3, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt4, 4, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt5, 5, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt6, 6, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt7, 7, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.AddEffectTxt8, 8, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label1225, 0, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.Label1226, 0, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose1, 1, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose2, 2, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.CollageTxtFrameClose3, 3, 3)
    End Sub

#End Region

End Class
