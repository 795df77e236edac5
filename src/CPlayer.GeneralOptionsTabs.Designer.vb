Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Math
Imports IWshRuntimeLibrary
Imports System.Threading
Imports System.Media
Imports System.Drawing
Imports System.Windows.Forms

Imports WMPLib
Imports AxWMPLib


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()

        '
        'VolumeAll
        '
        Me.VolumeAll.BackColor = System.Drawing.Color.Transparent
        Me.VolumeAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VolumeAll.Image = My.Resources.Resources.power_on
        Me.VolumeAll.Location = New System.Drawing.Point(768, 7)
        Me.VolumeAll.Name = "VolumeAll"
        Me.VolumeAll.Size = New System.Drawing.Size(18, 18)
        Me.VolumeAll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VolumeAll.TabIndex = 1177
        Me.VolumeAll.TabStop = False
        Me.ToolTip2.SetToolTip(Me.VolumeAll, "Ver el Borde del Control Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'HideShadowOff
        '
        Me.HideShadowOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideShadowOff.BackColor = System.Drawing.Color.Transparent
        Me.HideShadowOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideShadowOff.Image = My.Resources.Resources.power_off
        Me.HideShadowOff.Location = New System.Drawing.Point(239, 7)
        Me.HideShadowOff.Name = "HideShadowOff"
        Me.HideShadowOff.Size = New System.Drawing.Size(18, 18)
        Me.HideShadowOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HideShadowOff.TabIndex = 1211
        Me.HideShadowOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.HideShadowOff, "Ocultar el Controlador de Sombra.")
        '
        'PlaySimultaneous
        '
        Me.PlaySimultaneous.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlaySimultaneous.BackColor = System.Drawing.Color.Transparent
        Me.PlaySimultaneous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlaySimultaneous.Image = My.Resources.Resources.control_play
        Me.PlaySimultaneous.Location = New System.Drawing.Point(210, 39)
        Me.PlaySimultaneous.Name = "PlaySimultaneous"
        Me.PlaySimultaneous.Size = New System.Drawing.Size(18, 18)
        Me.PlaySimultaneous.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlaySimultaneous.TabIndex = 1099
        Me.PlaySimultaneous.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PlaySimultaneous, "Poner en marcha simultáneamente todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Reproductores.")
        '
        'Label294
        '
        Me.Label294.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label294.Location = New System.Drawing.Point(387, 71)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(109, 13)
        Me.Label294.TabIndex = 1464
        Me.Label294.Text = "Players Options Panels"
        '
        'Label290
        '
        Me.Label290.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label290.AutoSize = True
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label290.Location = New System.Drawing.Point(4, 71)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(82, 13)
        Me.Label290.TabIndex = 1463
        Me.Label290.Text = "Players Volumes"
        '
        'VolumePlayersOn
        '
        Me.VolumePlayersOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumePlayersOn.BackColor = System.Drawing.Color.Transparent
        Me.VolumePlayersOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VolumePlayersOn.Image = My.Resources.Resources.add
        Me.VolumePlayersOn.Location = New System.Drawing.Point(210, 69)
        Me.VolumePlayersOn.Name = "VolumePlayersOn"
        Me.VolumePlayersOn.Size = New System.Drawing.Size(18, 18)
        Me.VolumePlayersOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VolumePlayersOn.TabIndex = 1214
        Me.VolumePlayersOn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.VolumePlayersOn, "Subir el Volúmen en todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Reproductores.")
        '
        'VolumePlayersOff
        '
        Me.VolumePlayersOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VolumePlayersOff.BackColor = System.Drawing.Color.Transparent
        Me.VolumePlayersOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VolumePlayersOff.Image = My.Resources.Resources.minus
        Me.VolumePlayersOff.Location = New System.Drawing.Point(239, 69)
        Me.VolumePlayersOff.Name = "VolumePlayersOff"
        Me.VolumePlayersOff.Size = New System.Drawing.Size(18, 18)
        Me.VolumePlayersOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VolumePlayersOff.TabIndex = 1213
        Me.VolumePlayersOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.VolumePlayersOff, "Bajar el Volúmen de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Reproductores.")
        '
        'Label292
        '
        Me.Label292.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label292.Location = New System.Drawing.Point(353, 10)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(143, 13)
        Me.Label292.TabIndex = 1460
        Me.Label292.Text = "Main Controller Transparency"
        '
        'TransOn
        '
        Me.TransOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransOn.BackColor = System.Drawing.Color.Transparent
        Me.TransOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransOn.Image = My.Resources.Resources.power_on
        Me.TransOn.Location = New System.Drawing.Point(505, 7)
        Me.TransOn.Name = "TransOn"
        Me.TransOn.Size = New System.Drawing.Size(18, 18)
        Me.TransOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TransOn.TabIndex = 1179
        Me.TransOn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TransOn, "Activate Transparency Effect on this Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar el Efecto de Transpa" & _
                "rencia a este Control.")
        '
        'TransOff
        '
        Me.TransOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransOff.BackColor = System.Drawing.Color.Transparent
        Me.TransOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransOff.Image = My.Resources.Resources.power_off
        Me.TransOff.Location = New System.Drawing.Point(533, 7)
        Me.TransOff.Name = "TransOff"
        Me.TransOff.Size = New System.Drawing.Size(18, 18)
        Me.TransOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TransOff.TabIndex = 1180
        Me.TransOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TransOff, "Deactivate Transparency Effect on this Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar el Efecto de Transp" & _
                "arencia en este Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label646
        '
        Me.Label646.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label646.AutoSize = True
        Me.Label646.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label646.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label646.Location = New System.Drawing.Point(679, 71)
        Me.Label646.Name = "Label646"
        Me.Label646.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label646.Size = New System.Drawing.Size(80, 13)
        Me.Label646.TabIndex = 1911
        Me.Label646.Text = "Players Viewers"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ViewAllPlyerLists
        '
        Me.ViewAllPlyerLists.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewAllPlyerLists.BackgroundImage = My.Resources.Resources.lightbulb
        Me.ViewAllPlyerLists.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewAllPlyerLists.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewAllPlyerLists.Location = New System.Drawing.Point(768, 69)
        Me.ViewAllPlyerLists.Name = "ViewAllPlyerLists"
        Me.ViewAllPlyerLists.Size = New System.Drawing.Size(18, 18)
        Me.ViewAllPlyerLists.TabIndex = 1912
        Me.ViewAllPlyerLists.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewAllPlyerLists, "Ver todos los Visualizadores de los Reproductores.")
        '
        'HideAllPlyLists
        '
        Me.HideAllPlyLists.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideAllPlyLists.BackgroundImage = My.Resources.Resources.lightbulb_off
        Me.HideAllPlyLists.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideAllPlyLists.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideAllPlyLists.Location = New System.Drawing.Point(795, 69)
        Me.HideAllPlyLists.Name = "HideAllPlyLists"
        Me.HideAllPlyLists.Size = New System.Drawing.Size(16, 18)
        Me.HideAllPlyLists.TabIndex = 1913
        Me.HideAllPlyLists.TabStop = False
        Me.ToolTip2.SetToolTip(Me.HideAllPlyLists, "Ocultar todos los Visualizadores de los Reproductores.")
        '
        'ViewersCollage
        '
        Me.ViewersCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewersCollage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewersCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewersCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ViewersCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewersCollage.Location = New System.Drawing.Point(820, 71)
        Me.ViewersCollage.Name = "ViewersCollage"
        Me.ViewersCollage.Size = New System.Drawing.Size(9, 13)
        Me.ViewersCollage.TabIndex = 1914
        Me.ViewersCollage.Text = "C"
        Me.ViewersCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ViewersCollage, "Set Players Viewers in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer los Visualizadores de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductores en Modo Collage.")
        Me.ViewersCollage.UseVisualStyleBackColor = True
        '
        'PlaylistsCollage
        '
        Me.PlaylistsCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlaylistsCollage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlaylistsCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlaylistsCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PlaylistsCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlaylistsCollage.Location = New System.Drawing.Point(820, 42)
        Me.PlaylistsCollage.Name = "PlaylistsCollage"
        Me.PlaylistsCollage.Size = New System.Drawing.Size(9, 13)
        Me.PlaylistsCollage.TabIndex = 1915
        Me.PlaylistsCollage.Text = "C"
        Me.PlaylistsCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.PlaylistsCollage, "Set Players Lists in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer los Listados de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductores en Modo Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlaylistsCollage.UseVisualStyleBackColor = True
        '
        'PlayersCollage
        '
        Me.PlayersCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayersCollage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayersCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayersCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PlayersCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayersCollage.Location = New System.Drawing.Point(560, 42)
        Me.PlayersCollage.Name = "PlayersCollage"
        Me.PlayersCollage.Size = New System.Drawing.Size(9, 13)
        Me.PlayersCollage.TabIndex = 1916
        Me.PlayersCollage.Text = "C"
        Me.PlayersCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.PlayersCollage, "Set Players in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer los Reproductores " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en Modo Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PlayersCollage.UseVisualStyleBackColor = True
        '
        'TabPage69
        '
        Me.TabPage69.BackColor = System.Drawing.Color.Black
        Me.TabPage69.Controls.Add(Me.TableLayoutPanel56)
        Me.TabPage69.Location = New System.Drawing.Point(4, 22)
        Me.TabPage69.Name = "TabPage69"
        Me.TabPage69.Size = New System.Drawing.Size(845, 108)
        Me.TabPage69.TabIndex = 7
        Me.TabPage69.Text = "General Options II"
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel56.ColumnCount = 12
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.79977!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.432111!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.432111!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.895293!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.79262!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.432111!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.321398!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.895293!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.08372!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.432111!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.767832!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.71564!))
        Me.TableLayoutPanel56.Controls.Add(Me.PictureVideoFramesOff, 6, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.PictureVideoFrames, 5, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.lplayApp1Off, 6, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.loadAllTxtPOFrms, 9, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.lplayApp1, 5, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.loadAllTxtPOFrmsOff, 10, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.LdAllPicFramesOff, 2, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1248, 8, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1255, 8, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.TextsScenesOff, 10, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1259, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1263, 4, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1265, 0, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.PicFrameLoad, 1, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.TextsScenesOn, 9, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.PicFrameClose, 2, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.LdAllPicFrames, 1, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1267, 4, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1269, 0, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.ViewExtrnlMonPics, 1, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.ViewExtrnlMonPicsOff, 2, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1271, 4, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.CollageScenesOn, 5, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.CollagesScnsOff, 6, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label1272, 8, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.pictureVideosframesOn, 9, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.pictureVideosframesOff, 10, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.PicPopOutsCollage, 3, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.VidPopOutsCollage, 7, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.ExternPicCollage, 3, 2)
        Me.TableLayoutPanel56.Controls.Add(Me.TextPopOutsCollage, 11, 1)
        Me.TableLayoutPanel56.Controls.Add(Me.VideoPOutsTransp, 11, 2)
        Me.TableLayoutPanel56.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(5, 8)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 3
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(835, 92)
        Me.TableLayoutPanel56.TabIndex = 1
        '
        'PictureVideoFramesOff
        '
        Me.PictureVideoFramesOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureVideoFramesOff.BackColor = System.Drawing.Color.Transparent
        Me.PictureVideoFramesOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureVideoFramesOff.Image = My.Resources.Resources.power_off
        Me.PictureVideoFramesOff.Location = New System.Drawing.Point(533, 69)
        Me.PictureVideoFramesOff.Name = "PictureVideoFramesOff"
        Me.PictureVideoFramesOff.Size = New System.Drawing.Size(18, 18)
        Me.PictureVideoFramesOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureVideoFramesOff.TabIndex = 1225
        Me.PictureVideoFramesOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureVideoFramesOff, "Cerrar los Cuadros 9 - 16 de las fotografías y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantallas de Video Saltantes.")
        '
        'PictureVideoFrames
        '
        Me.PictureVideoFrames.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureVideoFrames.BackColor = System.Drawing.Color.Transparent
        Me.PictureVideoFrames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureVideoFrames.Image = My.Resources.Resources.power_on
        Me.PictureVideoFrames.Location = New System.Drawing.Point(505, 69)
        Me.PictureVideoFrames.Name = "PictureVideoFrames"
        Me.PictureVideoFrames.Size = New System.Drawing.Size(18, 18)
        Me.PictureVideoFrames.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureVideoFrames.TabIndex = 1224
        Me.PictureVideoFrames.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PictureVideoFrames, "Visualizar los Cuadros 9 - 16 de las fotografías y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantallas de Video Saltantes.")
        '
        'lplayApp1Off
        '
        Me.lplayApp1Off.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lplayApp1Off.BackColor = System.Drawing.Color.Transparent
        Me.lplayApp1Off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lplayApp1Off.Image = My.Resources.Resources.power_off
        Me.lplayApp1Off.Location = New System.Drawing.Point(533, 39)
        Me.lplayApp1Off.Name = "lplayApp1Off"
        Me.lplayApp1Off.Size = New System.Drawing.Size(18, 18)
        Me.lplayApp1Off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lplayApp1Off.TabIndex = 1239
        Me.lplayApp1Off.TabStop = False
        Me.ToolTip2.SetToolTip(Me.lplayApp1Off, "Ocultar todos los Controladores Externos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Reproductores.")
        '
        'loadAllTxtPOFrms
        '
        Me.loadAllTxtPOFrms.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.loadAllTxtPOFrms.BackColor = System.Drawing.Color.Transparent
        Me.loadAllTxtPOFrms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.loadAllTxtPOFrms.Image = My.Resources.Resources.power_on
        Me.loadAllTxtPOFrms.Location = New System.Drawing.Point(768, 39)
        Me.loadAllTxtPOFrms.Name = "loadAllTxtPOFrms"
        Me.loadAllTxtPOFrms.Size = New System.Drawing.Size(18, 18)
        Me.loadAllTxtPOFrms.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.loadAllTxtPOFrms.TabIndex = 1212
        Me.loadAllTxtPOFrms.TabStop = False
        Me.ToolTip2.SetToolTip(Me.loadAllTxtPOFrms, "Visualizar los Cuadros de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Textos Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lplayApp1
        '
        Me.lplayApp1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lplayApp1.BackColor = System.Drawing.Color.Transparent
        Me.lplayApp1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lplayApp1.Image = My.Resources.Resources.power_on
        Me.lplayApp1.Location = New System.Drawing.Point(505, 39)
        Me.lplayApp1.Name = "lplayApp1"
        Me.lplayApp1.Size = New System.Drawing.Size(18, 18)
        Me.lplayApp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lplayApp1.TabIndex = 1258
        Me.lplayApp1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.lplayApp1, "Ver todos los Controladores Externos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'loadAllTxtPOFrmsOff
        '
        Me.loadAllTxtPOFrmsOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.loadAllTxtPOFrmsOff.BackColor = System.Drawing.Color.Transparent
        Me.loadAllTxtPOFrmsOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.loadAllTxtPOFrmsOff.Image = My.Resources.Resources.power_off
        Me.loadAllTxtPOFrmsOff.Location = New System.Drawing.Point(795, 39)
        Me.loadAllTxtPOFrmsOff.Name = "loadAllTxtPOFrmsOff"
        Me.loadAllTxtPOFrmsOff.Size = New System.Drawing.Size(16, 18)
        Me.loadAllTxtPOFrmsOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.loadAllTxtPOFrmsOff.TabIndex = 1181
        Me.loadAllTxtPOFrmsOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.loadAllTxtPOFrmsOff, "Ocultar los Cuadros de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Textos Saltantes.")
        '
        'LdAllPicFramesOff
        '
        Me.LdAllPicFramesOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LdAllPicFramesOff.BackColor = System.Drawing.Color.Transparent
        Me.LdAllPicFramesOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LdAllPicFramesOff.Image = My.Resources.Resources.power_off
        Me.LdAllPicFramesOff.Location = New System.Drawing.Point(239, 39)
        Me.LdAllPicFramesOff.Name = "LdAllPicFramesOff"
        Me.LdAllPicFramesOff.Size = New System.Drawing.Size(18, 18)
        Me.LdAllPicFramesOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LdAllPicFramesOff.TabIndex = 1208
        Me.LdAllPicFramesOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LdAllPicFramesOff, "Cerrar los Cuadros 1 - 8 de las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografías Saltantes.")
        '
        'Label1248
        '
        Me.Label1248.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1248.AutoSize = True
        Me.Label1248.BackColor = System.Drawing.Color.Transparent
        Me.Label1248.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1248.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1248.Location = New System.Drawing.Point(650, 10)
        Me.Label1248.Name = "Label1248"
        Me.Label1248.Size = New System.Drawing.Size(109, 13)
        Me.Label1248.TabIndex = 1258
        Me.Label1248.Text = "Texts Scenario Control"
        '
        'Label1255
        '
        Me.Label1255.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1255.AutoSize = True
        Me.Label1255.BackColor = System.Drawing.Color.Transparent
        Me.Label1255.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1255.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1255.Location = New System.Drawing.Point(659, 42)
        Me.Label1255.Name = "Label1255"
        Me.Label1255.Size = New System.Drawing.Size(100, 13)
        Me.Label1255.TabIndex = 1459
        Me.Label1255.Text = "Pop Out Text Frames"
        '
        'TextsScenesOff
        '
        Me.TextsScenesOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextsScenesOff.BackColor = System.Drawing.Color.Transparent
        Me.TextsScenesOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextsScenesOff.Image = My.Resources.Resources.power_off
        Me.TextsScenesOff.Location = New System.Drawing.Point(795, 7)
        Me.TextsScenesOff.Name = "TextsScenesOff"
        Me.TextsScenesOff.Size = New System.Drawing.Size(16, 18)
        Me.TextsScenesOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TextsScenesOff.TabIndex = 1178
        Me.TextsScenesOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TextsScenesOff, "Ocultar el Control de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panoramas de los Textos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1259
        '
        Me.Label1259.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1259.AutoSize = True
        Me.Label1259.BackColor = System.Drawing.Color.Transparent
        Me.Label1259.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1259.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1259.Location = New System.Drawing.Point(4, 10)
        Me.Label1259.Name = "Label1259"
        Me.Label1259.Size = New System.Drawing.Size(184, 13)
        Me.Label1259.TabIndex = 1462
        Me.Label1259.Text = "Pop Out Picture Frames / Texts Control"
        '
        'Label1263
        '
        Me.Label1263.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1263.AutoSize = True
        Me.Label1263.BackColor = System.Drawing.Color.Transparent
        Me.Label1263.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1263.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1263.Location = New System.Drawing.Point(398, 42)
        Me.Label1263.Name = "Label1263"
        Me.Label1263.Size = New System.Drawing.Size(98, 13)
        Me.Label1263.TabIndex = 1242
        Me.Label1263.Text = "Players Control App"
        '
        'Label1265
        '
        Me.Label1265.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1265.AutoSize = True
        Me.Label1265.BackColor = System.Drawing.Color.Transparent
        Me.Label1265.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1265.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1265.Location = New System.Drawing.Point(4, 42)
        Me.Label1265.Name = "Label1265"
        Me.Label1265.Size = New System.Drawing.Size(115, 13)
        Me.Label1265.TabIndex = 1461
        Me.Label1265.Text = "Pop Out Picture Frames"
        '
        'PicFrameLoad
        '
        Me.PicFrameLoad.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicFrameLoad.BackColor = System.Drawing.Color.Transparent
        Me.PicFrameLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFrameLoad.Image = My.Resources.Resources.power_on
        Me.PicFrameLoad.Location = New System.Drawing.Point(210, 7)
        Me.PicFrameLoad.Name = "PicFrameLoad"
        Me.PicFrameLoad.Size = New System.Drawing.Size(18, 18)
        Me.PicFrameLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFrameLoad.TabIndex = 1098
        Me.PicFrameLoad.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicFrameLoad, "Visualizar el Control de los Cuadros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de las fotografías y de los Textos.")
        '
        'TextsScenesOn
        '
        Me.TextsScenesOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextsScenesOn.BackColor = System.Drawing.Color.Transparent
        Me.TextsScenesOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextsScenesOn.Image = My.Resources.Resources.power_on
        Me.TextsScenesOn.Location = New System.Drawing.Point(768, 7)
        Me.TextsScenesOn.Name = "TextsScenesOn"
        Me.TextsScenesOn.Size = New System.Drawing.Size(18, 18)
        Me.TextsScenesOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TextsScenesOn.TabIndex = 1177
        Me.TextsScenesOn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TextsScenesOn, "Visualizar el Control de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panoramas de los Textos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicFrameClose
        '
        Me.PicFrameClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicFrameClose.BackColor = System.Drawing.Color.Transparent
        Me.PicFrameClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFrameClose.Image = My.Resources.Resources.power_off
        Me.PicFrameClose.Location = New System.Drawing.Point(239, 7)
        Me.PicFrameClose.Name = "PicFrameClose"
        Me.PicFrameClose.Size = New System.Drawing.Size(18, 18)
        Me.PicFrameClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFrameClose.TabIndex = 1211
        Me.PicFrameClose.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PicFrameClose, "Ocultar el Control de los Cuadros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de las fotografías y de los Textos.")
        '
        'LdAllPicFrames
        '
        Me.LdAllPicFrames.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LdAllPicFrames.BackColor = System.Drawing.Color.Transparent
        Me.LdAllPicFrames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LdAllPicFrames.Image = My.Resources.Resources.power_on
        Me.LdAllPicFrames.Location = New System.Drawing.Point(210, 39)
        Me.LdAllPicFrames.Name = "LdAllPicFrames"
        Me.LdAllPicFrames.Size = New System.Drawing.Size(18, 18)
        Me.LdAllPicFrames.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LdAllPicFrames.TabIndex = 1099
        Me.LdAllPicFrames.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LdAllPicFrames, "Visualizar los Cuadros 1 - 8 de las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografías Saltantes.")
        '
        'Label1267
        '
        Me.Label1267.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1267.AutoSize = True
        Me.Label1267.BackColor = System.Drawing.Color.Transparent
        Me.Label1267.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1267.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1267.Location = New System.Drawing.Point(346, 71)
        Me.Label1267.Name = "Label1267"
        Me.Label1267.Size = New System.Drawing.Size(150, 13)
        Me.Label1267.TabIndex = 1464
        Me.Label1267.Text = "Pop Out Picture - Video Frames"
        '
        'Label1269
        '
        Me.Label1269.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1269.AutoSize = True
        Me.Label1269.BackColor = System.Drawing.Color.Transparent
        Me.Label1269.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1269.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1269.Location = New System.Drawing.Point(4, 71)
        Me.Label1269.Name = "Label1269"
        Me.Label1269.Size = New System.Drawing.Size(150, 13)
        Me.Label1269.TabIndex = 1463
        Me.Label1269.Text = "External Screen Picture Frames"
        '
        'ViewExtrnlMonPics
        '
        Me.ViewExtrnlMonPics.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewExtrnlMonPics.BackColor = System.Drawing.Color.Transparent
        Me.ViewExtrnlMonPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewExtrnlMonPics.Image = My.Resources.Resources.power_on
        Me.ViewExtrnlMonPics.Location = New System.Drawing.Point(210, 69)
        Me.ViewExtrnlMonPics.Name = "ViewExtrnlMonPics"
        Me.ViewExtrnlMonPics.Size = New System.Drawing.Size(18, 18)
        Me.ViewExtrnlMonPics.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewExtrnlMonPics.TabIndex = 1214
        Me.ViewExtrnlMonPics.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewExtrnlMonPics, "Visualizar los Cuadros de las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografías del Monitor Externo.")
        '
        'ViewExtrnlMonPicsOff
        '
        Me.ViewExtrnlMonPicsOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewExtrnlMonPicsOff.BackColor = System.Drawing.Color.Transparent
        Me.ViewExtrnlMonPicsOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewExtrnlMonPicsOff.Image = My.Resources.Resources.power_off
        Me.ViewExtrnlMonPicsOff.Location = New System.Drawing.Point(239, 69)
        Me.ViewExtrnlMonPicsOff.Name = "ViewExtrnlMonPicsOff"
        Me.ViewExtrnlMonPicsOff.Size = New System.Drawing.Size(18, 18)
        Me.ViewExtrnlMonPicsOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewExtrnlMonPicsOff.TabIndex = 1213
        Me.ViewExtrnlMonPicsOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ViewExtrnlMonPicsOff, "Ocultar los Cuadros de las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografías del Monitor Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1271
        '
        Me.Label1271.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1271.AutoSize = True
        Me.Label1271.BackColor = System.Drawing.Color.Transparent
        Me.Label1271.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1271.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1271.Location = New System.Drawing.Point(372, 10)
        Me.Label1271.Name = "Label1271"
        Me.Label1271.Size = New System.Drawing.Size(124, 13)
        Me.Label1271.TabIndex = 1460
        Me.Label1271.Text = "Collages Scenario Control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CollageScenesOn
        '
        Me.CollageScenesOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollageScenesOn.BackColor = System.Drawing.Color.Transparent
        Me.CollageScenesOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageScenesOn.Image = My.Resources.Resources.power_on
        Me.CollageScenesOn.Location = New System.Drawing.Point(505, 7)
        Me.CollageScenesOn.Name = "CollageScenesOn"
        Me.CollageScenesOn.Size = New System.Drawing.Size(18, 18)
        Me.CollageScenesOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageScenesOn.TabIndex = 1179
        Me.CollageScenesOn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollageScenesOn, "Visualizar el Control de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panoramas de los Colages.")
        '
        'CollagesScnsOff
        '
        Me.CollagesScnsOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CollagesScnsOff.BackColor = System.Drawing.Color.Transparent
        Me.CollagesScnsOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollagesScnsOff.Image = My.Resources.Resources.power_off
        Me.CollagesScnsOff.Location = New System.Drawing.Point(533, 7)
        Me.CollagesScnsOff.Name = "CollagesScnsOff"
        Me.CollagesScnsOff.Size = New System.Drawing.Size(18, 18)
        Me.CollagesScnsOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollagesScnsOff.TabIndex = 1180
        Me.CollagesScnsOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CollagesScnsOff, "Ocultar el Control de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panoramas de los Colages.")
        '
        'Label1272
        '
        Me.Label1272.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1272.AutoSize = True
        Me.Label1272.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label1272.Location = New System.Drawing.Point(613, 71)
        Me.Label1272.Name = "Label1272"
        Me.Label1272.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1272.Size = New System.Drawing.Size(146, 13)
        Me.Label1272.TabIndex = 1911
        Me.Label1272.Text = "Picture - Video Frame Borders"
        Me.Label1272.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pictureVideosframesOn
        '
        Me.pictureVideosframesOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pictureVideosframesOn.BackgroundImage = My.Resources.Resources.power_on
        Me.pictureVideosframesOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureVideosframesOn.Location = New System.Drawing.Point(768, 69)
        Me.pictureVideosframesOn.Name = "pictureVideosframesOn"
        Me.pictureVideosframesOn.Size = New System.Drawing.Size(18, 18)
        Me.pictureVideosframesOn.TabIndex = 1912
        Me.pictureVideosframesOn.TabStop = False
        Me.ToolTip2.SetToolTip(Me.pictureVideosframesOn, "Ver los bordes de todos los Marcos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de las fotografías y video.")
        '
        'pictureVideosframesOff
        '
        Me.pictureVideosframesOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pictureVideosframesOff.BackgroundImage = My.Resources.Resources.power_off
        Me.pictureVideosframesOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureVideosframesOff.Location = New System.Drawing.Point(795, 69)
        Me.pictureVideosframesOff.Name = "pictureVideosframesOff"
        Me.pictureVideosframesOff.Size = New System.Drawing.Size(16, 18)
        Me.pictureVideosframesOff.TabIndex = 1913
        Me.pictureVideosframesOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.pictureVideosframesOff, "Ocultar los bordes de todos los Marcos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de las fotografías y video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicPopOutsCollage
        '
        Me.PicPopOutsCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicPopOutsCollage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicPopOutsCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPopOutsCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PicPopOutsCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicPopOutsCollage.Location = New System.Drawing.Point(266, 42)
        Me.PicPopOutsCollage.Name = "PicPopOutsCollage"
        Me.PicPopOutsCollage.Size = New System.Drawing.Size(9, 13)
        Me.PicPopOutsCollage.TabIndex = 1914
        Me.PicPopOutsCollage.Text = "C"
        Me.PicPopOutsCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.PicPopOutsCollage, "Set Picture Pop Out Frames in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer las Fotografías Saltantes a Modo Collage.")
        Me.PicPopOutsCollage.UseVisualStyleBackColor = True
        '
        'VidPopOutsCollage
        '
        Me.VidPopOutsCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VidPopOutsCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidPopOutsCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.VidPopOutsCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidPopOutsCollage.Location = New System.Drawing.Point(560, 71)
        Me.VidPopOutsCollage.Name = "VidPopOutsCollage"
        Me.VidPopOutsCollage.Size = New System.Drawing.Size(9, 13)
        Me.VidPopOutsCollage.TabIndex = 1915
        Me.VidPopOutsCollage.Text = "C"
        Me.VidPopOutsCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.VidPopOutsCollage, "Set Video Pop Out Frames in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer los Cuadros de Video Saltantes a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidPopOutsCollage.UseVisualStyleBackColor = True
        '
        'ExternPicCollage
        '
        Me.ExternPicCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExternPicCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExternPicCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExternPicCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternPicCollage.Location = New System.Drawing.Point(266, 71)
        Me.ExternPicCollage.Name = "ExternPicCollage"
        Me.ExternPicCollage.Size = New System.Drawing.Size(9, 13)
        Me.ExternPicCollage.TabIndex = 1916
        Me.ExternPicCollage.Text = "C"
        Me.ExternPicCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ExternPicCollage, "Set External Screen Picture Frames in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer las Fotografías de la Pantall" & _
                "a Externa a Modo Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ExternPicCollage.UseVisualStyleBackColor = True
        '
        'TextPopOutsCollage
        '
        Me.TextPopOutsCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextPopOutsCollage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextPopOutsCollage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.TextPopOutsCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPopOutsCollage.Location = New System.Drawing.Point(820, 42)
        Me.TextPopOutsCollage.Name = "TextPopOutsCollage"
        Me.TextPopOutsCollage.Size = New System.Drawing.Size(9, 13)
        Me.TextPopOutsCollage.TabIndex = 1917
        Me.TextPopOutsCollage.Text = "C"
        Me.TextPopOutsCollage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TextPopOutsCollage, "Set Text Pop Out Frames in Collage Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer los Textos Saltantes a Modo Collage.")
        Me.TextPopOutsCollage.UseVisualStyleBackColor = True
        '
        'VideoPOutsTransp
        '
        Me.VideoPOutsTransp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideoPOutsTransp.AutoSize = True
        Me.VideoPOutsTransp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideoPOutsTransp.Location = New System.Drawing.Point(818, 69)
        Me.VideoPOutsTransp.Name = "VideoPOutsTransp"
        Me.VideoPOutsTransp.Size = New System.Drawing.Size(13, 17)
        Me.VideoPOutsTransp.TabIndex = 1918
        Me.VideoPOutsTransp.Text = "CheckBox2"
        Me.ToolTip1.SetToolTip(Me.VideoPOutsTransp, "Activate Transparency Effect on the Video Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar el Efecto de Transparencia a los Marcos" & _
                " de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VideoPOutsTransp.UseVisualStyleBackColor = True
        '
        'TabPage71
        '
        Me.TabPage71.BackColor = System.Drawing.Color.Black
        Me.TabPage71.Controls.Add(Me.TableLayoutPanel57)
        Me.TabPage71.Controls.Add(Me.PlayerAppsPanel)
        Me.TabPage71.Location = New System.Drawing.Point(4, 22)
        Me.TabPage71.Name = "TabPage71"
        Me.TabPage71.Size = New System.Drawing.Size(845, 108)
        Me.TabPage71.TabIndex = 8
        Me.TabPage71.Text = "External Players App 1, 2"
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel57.ColumnCount = 3
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel57.Controls.Add(Me.UnLplayerAppl2, 2, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.UnLplayerAppl1, 1, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.LplayerAppl2, 2, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.LplayerAppl1, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label574, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label1129, 0, 1)
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(6, 21)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 2
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(833, 66)
        Me.TableLayoutPanel57.TabIndex = 1537
        '
        'UnLplayerAppl2
        '
        Me.UnLplayerAppl2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnLplayerAppl2.BackColor = System.Drawing.Color.Transparent
        Me.UnLplayerAppl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnLplayerAppl2.Image = My.Resources.Resources.cancel
        Me.UnLplayerAppl2.Location = New System.Drawing.Point(687, 40)
        Me.UnLplayerAppl2.Name = "UnLplayerAppl2"
        Me.UnLplayerAppl2.Size = New System.Drawing.Size(13, 15)
        Me.UnLplayerAppl2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UnLplayerAppl2.TabIndex = 1571
        Me.UnLplayerAppl2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.UnLplayerAppl2, "Click to Close Player App 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del " & _
                "Reproductor 2.")
        '
        'UnLplayerAppl1
        '
        Me.UnLplayerAppl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnLplayerAppl1.BackColor = System.Drawing.Color.Transparent
        Me.UnLplayerAppl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnLplayerAppl1.Image = My.Resources.Resources.cancel
        Me.UnLplayerAppl1.Location = New System.Drawing.Point(409, 40)
        Me.UnLplayerAppl1.Name = "UnLplayerAppl1"
        Me.UnLplayerAppl1.Size = New System.Drawing.Size(13, 15)
        Me.UnLplayerAppl1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UnLplayerAppl1.TabIndex = 1570
        Me.UnLplayerAppl1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.UnLplayerAppl1, "Click to Close Player App 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Cerrar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del " & _
                "Reproductor 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LplayerAppl2
        '
        Me.LplayerAppl2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LplayerAppl2.BackColor = System.Drawing.Color.Transparent
        Me.LplayerAppl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LplayerAppl2.Image = My.Resources.Resources.user_female
        Me.LplayerAppl2.Location = New System.Drawing.Point(687, 8)
        Me.LplayerAppl2.Name = "LplayerAppl2"
        Me.LplayerAppl2.Size = New System.Drawing.Size(13, 15)
        Me.LplayerAppl2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LplayerAppl2.TabIndex = 1448
        Me.LplayerAppl2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LplayerAppl2, "Click to Run on Player App 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación d" & _
                "el Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LplayerAppl1
        '
        Me.LplayerAppl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LplayerAppl1.BackColor = System.Drawing.Color.Transparent
        Me.LplayerAppl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LplayerAppl1.Image = My.Resources.Resources.user
        Me.LplayerAppl1.Location = New System.Drawing.Point(409, 8)
        Me.LplayerAppl1.Name = "LplayerAppl1"
        Me.LplayerAppl1.Size = New System.Drawing.Size(13, 15)
        Me.LplayerAppl1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LplayerAppl1.TabIndex = 1223
        Me.LplayerAppl1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.LplayerAppl1, "Click to Run on Player App 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear Aquí para Ejecutar la" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 1.")
        '
        'Label574
        '
        Me.Label574.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label574.AutoSize = True
        Me.Label574.ForeColor = System.Drawing.Color.White
        Me.Label574.Location = New System.Drawing.Point(57, 9)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(163, 13)
        Me.Label574.TabIndex = 1568
        Me.Label574.Text = "Open Players Widget Application:"
        '
        'Label1129
        '
        Me.Label1129.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1129.AutoSize = True
        Me.Label1129.ForeColor = System.Drawing.Color.White
        Me.Label1129.Location = New System.Drawing.Point(57, 41)
        Me.Label1129.Name = "Label1129"
        Me.Label1129.Size = New System.Drawing.Size(164, 13)
        Me.Label1129.TabIndex = 1569
        Me.Label1129.Text = "Close Players Widget Application:"
        '
        'PlayerAppsPanel
        '
        Me.PlayerAppsPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.PlayerAppsPanel.ColumnCount = 9
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.12674!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23417!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.23416!))
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl8, 8, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl7, 7, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl6, 6, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl5, 5, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl4, 4, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl3, 3, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl2, 2, 1)
        Me.PlayerAppsPanel.Controls.Add(Me.ClosePlayerAppl1, 1, 1)
    End Sub

End Class
