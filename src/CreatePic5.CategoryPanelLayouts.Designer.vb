Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic5))
        '
        'CategorySelection
        '
        Me.CategorySelection.ColumnCount = 3
        Me.CategorySelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection.Controls.Add(Me.LoadCategory, 2, 0)
        Me.CategorySelection.Controls.Add(Me.SiteRefreshCat, 0, 0)
        Me.CategorySelection.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.CategorySelection.Controls.Add(Me.TableLayoutPanel5, 2, 1)
        Me.CategorySelection.Controls.Add(Me.CategoryLbl, 1, 0)
        Me.CategorySelection.Controls.Add(Me.TableLayoutPanel1, 1, 1)
        Me.CategorySelection.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection.Location = New System.Drawing.Point(12, 263)
        Me.CategorySelection.Name = "CategorySelection"
        Me.CategorySelection.RowCount = 3
        Me.CategorySelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CategorySelection.Size = New System.Drawing.Size(249, 212)
        Me.CategorySelection.TabIndex = 1254
        Me.CategorySelection.Visible = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.HomeCat, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(5, 25)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(12, 159)
        Me.TableLayoutPanel4.TabIndex = 1252
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.NextCat, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(230, 25)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(14, 159)
        Me.TableLayoutPanel5.TabIndex = 1251
        '
        'CategoryLbl
        '
        Me.CategoryLbl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategoryLbl.AutoSize = True
        Me.CategoryLbl.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLbl.ForeColor = System.Drawing.Color.White
        Me.CategoryLbl.Location = New System.Drawing.Point(51, 2)
        Me.CategoryLbl.Name = "CategoryLbl"
        Me.CategoryLbl.Size = New System.Drawing.Size(145, 18)
        Me.CategoryLbl.TabIndex = 1256
        Me.CategoryLbl.Text = "CHOOSE A CATEGORY I"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton11, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton12, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton13, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton14, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton15, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton16, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton17, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton18, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton19, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton20, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton21, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton22, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton23, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton24, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton25, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton26, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton27, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton28, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton29, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton30, 2, 9)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(25, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(197, 159)
        Me.TableLayoutPanel1.TabIndex = 1257
        '
        'MyPicturesDisplay
        '
        Me.MyPicturesDisplay.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.MyPicturesDisplay.ColumnCount = 3
        Me.MyPicturesDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.MyPicturesDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.MyPicturesDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.MyPicturesDisplay.Controls.Add(Me.RemoveOnePic, 2, 0)
        Me.MyPicturesDisplay.Controls.Add(Me.RemoveAllPics, 0, 0)
        Me.MyPicturesDisplay.Controls.Add(Me.TableLayoutPanel7, 0, 1)
        Me.MyPicturesDisplay.Controls.Add(Me.TableLayoutPanel8, 2, 1)
        Me.MyPicturesDisplay.Controls.Add(Me.CreatePictureBox1, 1, 1)
        Me.MyPicturesDisplay.Controls.Add(Me.PictureSlides, 1, 0)
        Me.MyPicturesDisplay.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MyPicturesDisplay.Location = New System.Drawing.Point(5, 50)
        Me.MyPicturesDisplay.Name = "MyPicturesDisplay"
        Me.MyPicturesDisplay.RowCount = 2
        Me.MyPicturesDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.MyPicturesDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.MyPicturesDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyPicturesDisplay.Size = New System.Drawing.Size(300, 300)
        Me.MyPicturesDisplay.TabIndex = 1255
        Me.MyPicturesDisplay.Visible = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.PreviousPic, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(5, 36)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 259.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(17, 259)
        Me.TableLayoutPanel7.TabIndex = 1252
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.NextPic, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(277, 36)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 259.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(18, 259)
        Me.TableLayoutPanel8.TabIndex = 1251
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton31, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton32, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton33, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton34, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton35, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton36, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton37, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton38, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton39, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton40, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton41, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton42, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton43, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton44, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton45, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton46, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton47, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton48, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton49, 1, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton50, 1, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton51, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton52, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton53, 2, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton54, 2, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton55, 2, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton56, 2, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton57, 2, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton58, 2, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton59, 2, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton60, 2, 9)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(25, 27)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 10
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(197, 180)
        Me.TableLayoutPanel11.TabIndex = 1257
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton61, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton62, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton63, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton64, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton65, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton66, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton67, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton68, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton69, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton70, 0, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton71, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton72, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton73, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton74, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton75, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton76, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton77, 1, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton78, 1, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton79, 1, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton80, 1, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton81, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton82, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton83, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton84, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton85, 2, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton86, 2, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton87, 2, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton88, 2, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton89, 2, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton90, 2, 9)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(22, 19)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 10
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(154, 109)
        Me.TableLayoutPanel15.TabIndex = 1257
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton91, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton92, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton93, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton94, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton95, 0, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton96, 0, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton97, 0, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton98, 0, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton99, 0, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton100, 0, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton101, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton102, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton103, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton104, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton105, 1, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton106, 1, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton107, 1, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton108, 1, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton109, 1, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton110, 1, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton111, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton112, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton113, 2, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton114, 2, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton115, 2, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton116, 2, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton117, 2, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton118, 2, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton119, 2, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton120, 2, 9)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(24, 17)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 10
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(176, 88)
        Me.TableLayoutPanel17.TabIndex = 1257
        '
        'CategorySelection2
        '
        Me.CategorySelection2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.CategorySelection2.ColumnCount = 3
        Me.CategorySelection2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection2.Controls.Add(Me.LoadCategory2, 2, 0)
        Me.CategorySelection2.Controls.Add(Me.SiteRefreshCat2, 0, 0)
        Me.CategorySelection2.Controls.Add(Me.TableLayoutPanel9, 0, 1)
        Me.CategorySelection2.Controls.Add(Me.TableLayoutPanel10, 2, 1)
        Me.CategorySelection2.Controls.Add(Me.Label1, 1, 0)
        Me.CategorySelection2.Controls.Add(Me.TableLayoutPanel11, 1, 1)
        Me.CategorySelection2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection2.Location = New System.Drawing.Point(320, 263)
        Me.CategorySelection2.Name = "CategorySelection2"
        Me.CategorySelection2.RowCount = 2
        Me.CategorySelection2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection2.Size = New System.Drawing.Size(249, 212)
        Me.CategorySelection2.TabIndex = 1259
        Me.CategorySelection2.Visible = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.PreviousCat, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(5, 27)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(12, 180)
        Me.TableLayoutPanel9.TabIndex = 1252
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.NextCat2, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(230, 27)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(14, 180)
        Me.TableLayoutPanel10.TabIndex = 1251
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(47, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 20)
        Me.Label1.TabIndex = 1256
        Me.Label1.Text = "CHOOSE A CATEGORY II"
        '
        'CategorySelection3
        '
        Me.CategorySelection3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.CategorySelection3.ColumnCount = 3
        Me.CategorySelection3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection3.Controls.Add(Me.Button5, 2, 0)
        Me.CategorySelection3.Controls.Add(Me.Button6, 0, 0)
        Me.CategorySelection3.Controls.Add(Me.TableLayoutPanel12, 0, 1)
        Me.CategorySelection3.Controls.Add(Me.TableLayoutPanel13, 2, 1)
        Me.CategorySelection3.Controls.Add(Me.Label2, 1, 0)
        Me.CategorySelection3.Controls.Add(Me.TableLayoutPanel15, 1, 1)
        Me.CategorySelection3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection3.Location = New System.Drawing.Point(128, 116)
        Me.CategorySelection3.Name = "CategorySelection3"
        Me.CategorySelection3.RowCount = 2
        Me.CategorySelection3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection3.Size = New System.Drawing.Size(199, 133)
        Me.CategorySelection3.TabIndex = 1260
        Me.CategorySelection3.Visible = False
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.PreviousCat2, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(5, 19)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(9, 109)
        Me.TableLayoutPanel12.TabIndex = 1252
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.NextCat3, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(184, 19)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(10, 109)
        Me.TableLayoutPanel13.TabIndex = 1251
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(30, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 12)
        Me.Label2.TabIndex = 1256
        Me.Label2.Text = "CHOOSE A CATEGORY III"
        '
        'CategorySelection4
        '
        Me.CategorySelection4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.CategorySelection4.ColumnCount = 3
        Me.CategorySelection4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection4.Controls.Add(Me.Button1, 2, 0)
        Me.CategorySelection4.Controls.Add(Me.Button2, 0, 0)
        Me.CategorySelection4.Controls.Add(Me.TableLayoutPanel14, 0, 1)
        Me.CategorySelection4.Controls.Add(Me.TableLayoutPanel16, 2, 1)
        Me.CategorySelection4.Controls.Add(Me.Label4, 1, 0)
        Me.CategorySelection4.Controls.Add(Me.TableLayoutPanel17, 1, 1)
        Me.CategorySelection4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection4.Location = New System.Drawing.Point(336, 116)
        Me.CategorySelection4.Name = "CategorySelection4"
        Me.CategorySelection4.RowCount = 3
        Me.CategorySelection4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CategorySelection4.Size = New System.Drawing.Size(225, 133)
        Me.CategorySelection4.TabIndex = 1261
        Me.CategorySelection4.Visible = False
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.PreviousCat3, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(5, 17)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(11, 88)
        Me.TableLayoutPanel14.TabIndex = 1252
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.NextCat4, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(208, 17)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(12, 88)
        Me.TableLayoutPanel16.TabIndex = 1251
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(32, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 10)
        Me.Label4.TabIndex = 1256
        Me.Label4.Text = "CHOOSE A CATEGORY IV"
        '
        'PDFdocumentViewer
        '
        Me.PDFdocumentViewer.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.PDFdocumentViewer.ColumnCount = 3
        Me.PDFdocumentViewer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.PDFdocumentViewer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.PDFdocumentViewer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.PDFdocumentViewer.Controls.Add(Me.AxAcroPDF1, 1, 1)
        Me.PDFdocumentViewer.Controls.Add(Me.OpenTools, 2, 0)
        Me.PDFdocumentViewer.Controls.Add(Me.PdfFileOpen, 0, 0)
        Me.PDFdocumentViewer.Controls.Add(Me.TableLayoutPanel18, 0, 1)
        Me.PDFdocumentViewer.Controls.Add(Me.TableLayoutPanel19, 2, 1)
        Me.PDFdocumentViewer.Controls.Add(Me.Label5, 0, 2)
        Me.PDFdocumentViewer.Controls.Add(Me.pdfCurrentfile, 1, 0)
        Me.PDFdocumentViewer.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PDFdocumentViewer.Location = New System.Drawing.Point(183, 93)
        Me.PDFdocumentViewer.Name = "PDFdocumentViewer"
        Me.PDFdocumentViewer.RowCount = 3
        Me.PDFdocumentViewer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.PDFdocumentViewer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.PDFdocumentViewer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PDFdocumentViewer.Size = New System.Drawing.Size(381, 382)
        Me.PDFdocumentViewer.TabIndex = 1262
        Me.PDFdocumentViewer.Visible = False
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Button7, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(5, 42)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 312.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(23, 312)
        Me.TableLayoutPanel18.TabIndex = 1252
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Button8, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(352, 42)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 259.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(24, 312)
        Me.TableLayoutPanel19.TabIndex = 1251
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Open a Pdf File"
        Me.OpenFileDialog1.Filter = "PDF FILES (*.PDF)|*.PDF"
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'CreatePic5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(667, 487)
        Me.Controls.Add(Me.PDFdocumentViewer)
        Me.Controls.Add(Me.CategorySelection4)
        Me.Controls.Add(Me.CategorySelection3)
        Me.Controls.Add(Me.CategorySelection2)
        Me.Controls.Add(Me.MyPicturesDisplay)
        Me.Controls.Add(Me.CategorySelection)
        Me.Controls.Add(Me.WebPreviewDisplay)
        Me.Controls.Add(Me.SpeechModule)
        Me.Controls.Add(Me.PelneliaFileExplorer)
        Me.Controls.Add(Me.cmplayer1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(691, 19)
        Me.Name = "CreatePic5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WEB PAGE PREVIEW DISPLAY"
        Me.ToolTip1.SetToolTip(Me, "Web Page Preview Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Navegación Vi" & _
        "sta Previa.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PelneliaFileExplorer.ResumeLayout(False)
        Me.PelneliaFileExplorer.PerformLayout()
        Me.SpeechModule.ResumeLayout(False)
        Me.SpeechModule.PerformLayout()
        Me.WebPreviewDisplay.ResumeLayout(False)
        Me.WebPreviewDisplay.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.CategorySelection.ResumeLayout(False)
        Me.CategorySelection.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MyPicturesDisplay.ResumeLayout(False)
        Me.MyPicturesDisplay.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.CategorySelection2.ResumeLayout(False)
        Me.CategorySelection2.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.CategorySelection3.ResumeLayout(False)
        Me.CategorySelection3.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.CategorySelection4.ResumeLayout(False)
        Me.CategorySelection4.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.PDFdocumentViewer.ResumeLayout(False)
        Me.PDFdocumentViewer.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
