' Declares the fields behind a Windows Forms window named collage: five panels and two table
' layout panels, eight picture boxes, nested tab controls, rows of numbered buttons, check boxes,
' text boxes and labels, sixteen Windows Forms timers, a font dialog, an open-file dialog and two
' tooltips. Every control field is Friend and WithEvents, so handlers can bind to them with
' Handles clauses and any code in the same assembly can read or change them. The two fields after
' PicBoxNormal8 are Private and hold plain values rather than components. Option Compare Text
' makes every Visual Basic string comparison in this source file ignore case, using the current
' culture's text order, so "Photo" = "PHOTO" is True and Like and InStr ignore case here too.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class collage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new Panel to it detaches every Handles-bound
    ''' handler from the old instance and attaches it to the new one; a control created without
    ''' being stored in such a field gets none of those handlers.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The two TableLayoutPanel fields are declared in the order 2 then 1; field order in a class
    ''' has no effect on creation, layout or parentage, so these numbers say nothing about position
    ''' on screen.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Picture boxes 1 to 8 are declared in two runs, with 6 to 8 ahead of 1 to 5 and 5 ahead of 4;
    ''' separate fields form no array, so code that walks them by number has to name each one.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Which control is the parent of which is set by adding controls to a container's Controls
    ''' collection, not by the order or grouping of these declarations, so ConfigPanel and the tab
    ''' controls below carry no nesting here.
    ''' </summary>
    Friend WithEvents ConfigPanel As System.Windows.Forms.Panel
    Friend WithEvents TabControl8b As System.Windows.Forms.TabControl
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage41 As System.Windows.Forms.TabPage
    Friend WithEvents WebPiclose As System.Windows.Forms.PictureBox
    Friend WithEvents Label890 As System.Windows.Forms.Label
    Friend WithEvents RandomPicMvmnts1 As System.Windows.Forms.CheckBox
    Friend WithEvents EraseAllPicBxs As System.Windows.Forms.Button
    Friend WithEvents PicListRepeat1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' SavedPicList buttons cover numbers 2 to 8, seven buttons declared from highest to lowest, so
    ''' their numbering does not match the 9 to 16 runs of buttons, text boxes and labels that
    ''' follow.
    ''' </summary>
    Friend WithEvents SavedPicList8 As System.Windows.Forms.Button
    Friend WithEvents SavedPicList7 As System.Windows.Forms.Button
    Friend WithEvents SavedPicList6 As System.Windows.Forms.Button
    Friend WithEvents SavedPicList5 As System.Windows.Forms.Button
    Friend WithEvents SavedPicList4 As System.Windows.Forms.Button
    Friend WithEvents SavedPicList3 As System.Windows.Forms.Button
    Friend WithEvents SavedPicList2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Only four PicChngeSel check boxes are declared, 13 to 16, while the PicSeladd, savePiclist,
    ''' PicListFont, PicListTime and PiclistboxLbQty runs each have eight members numbered 9 to 16;
    ''' numbers 9 to 12 have one of each of those but no PicChngeSel check box.
    ''' </summary>
    Friend WithEvents PicChngeSel13 As System.Windows.Forms.CheckBox
    Friend WithEvents PicChngeSel14 As System.Windows.Forms.CheckBox
    Friend WithEvents PicChngeSel15 As System.Windows.Forms.CheckBox
    Friend WithEvents PicChngeSel16 As System.Windows.Forms.CheckBox
    Friend WithEvents PicSeladd9 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd10 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd11 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd12 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd13 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd14 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd15 As System.Windows.Forms.Button
    Friend WithEvents PicSeladd16 As System.Windows.Forms.Button
    Friend WithEvents savePiclist9 As System.Windows.Forms.Button
    Friend WithEvents savePiclist10 As System.Windows.Forms.Button
    Friend WithEvents savePiclist11 As System.Windows.Forms.Button
    Friend WithEvents savePiclist12 As System.Windows.Forms.Button
    Friend WithEvents savePiclist14 As System.Windows.Forms.Button
    Friend WithEvents savePiclist13 As System.Windows.Forms.Button
    Friend WithEvents savePiclist15 As System.Windows.Forms.Button
    Friend WithEvents savePiclist16 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' A FontDialog keeps the Font it last returned, so if FontDialog1 serves several of these
    ''' buttons, each showing starts from the previous choice unless its Font property is set first.
    ''' </summary>
    Friend WithEvents PicListFont9 As System.Windows.Forms.Button
    Friend WithEvents PicListFont10 As System.Windows.Forms.Button
    Friend WithEvents PicListFont11 As System.Windows.Forms.Button
    Friend WithEvents PicListFont12 As System.Windows.Forms.Button
    Friend WithEvents PicListFont13 As System.Windows.Forms.Button
    Friend WithEvents PicListFont14 As System.Windows.Forms.Button
    Friend WithEvents PicListFont15 As System.Windows.Forms.Button
    Friend WithEvents PicListFont16 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox gives its content only as a String through Text, which reads as empty rather than
    ''' Nothing when cleared, so turning a PicListTime entry into a number needs a conversion that
    ''' copes with empty or non-numeric text.
    ''' </summary>
    Friend WithEvents PicListTime9 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime10 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime11 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime12 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime13 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime14 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime15 As System.Windows.Forms.TextBox
    Friend WithEvents PicListTime16 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty9 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty10 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty11 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty12 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty13 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty14 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty15 As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQty16 As System.Windows.Forms.Label
    Friend WithEvents Label767 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged on a CheckBox fires both when the user clicks it and when code sets Checked,
    ''' so a Handles-bound handler for ActivarSelectores also runs on programmatic changes.
    ''' </summary>
    Friend WithEvents ActivarSelectores As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that owns the form, so Tick handlers
    ''' can update these controls without Invoke, but a long handler blocks painting and input; a
    ''' timer ticks only while Enabled is True, and Interval must be at least 1 millisecond.
    ''' </summary>
    Friend WithEvents Timer197 As System.Windows.Forms.Timer
    Friend WithEvents Timer198 As System.Windows.Forms.Timer
    Friend WithEvents Timer199 As System.Windows.Forms.Timer
    Friend WithEvents Timer200 As System.Windows.Forms.Timer
    Friend WithEvents Timer201 As System.Windows.Forms.Timer
    Friend WithEvents Timer202 As System.Windows.Forms.Timer
    Friend WithEvents Timer203 As System.Windows.Forms.Timer
    Friend WithEvents Timer204 As System.Windows.Forms.Timer
    ''' <summary>
    ''' This second run of eight timers, 315 to 322, matches the 197 to 204 run in count; the
    ''' numbers give no order between Tick events, which depend only on each timer's Interval and
    ''' when it was started.
    ''' </summary>
    Friend WithEvents Timer315 As System.Windows.Forms.Timer
    Friend WithEvents Timer316 As System.Windows.Forms.Timer
    Friend WithEvents Timer317 As System.Windows.Forms.Timer
    Friend WithEvents Timer318 As System.Windows.Forms.Timer
    Friend WithEvents Timer319 As System.Windows.Forms.Timer
    Friend WithEvents Timer320 As System.Windows.Forms.Timer
    Friend WithEvents Timer321 As System.Windows.Forms.Timer
    Friend WithEvents Timer322 As System.Windows.Forms.Timer
    ''' <summary>
    ''' FontDialog and OpenFileDialog are components, not controls, so they never appear on the
    ''' form; each is shown modally with ShowDialog, whose DialogResult needs checking before Font
    ''' or FileName is read, since cancelling leaves those properties as they were.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents CollagWithTimChk1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each ToolTip component keeps its own text per control and its own delay settings, so a
    ''' control registered with both ToolTip1 and ToolTip2 can show two different tips, and
    ''' SetToolTip on one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents playergrpcontrls As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Group boxes and labels are interleaved below, mostly one group box followed by seven labels,
    ''' but these declarations place no label inside any group box; that membership comes only from
    ''' each group box's Controls collection.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox9 is followed by five labels before PicBoxNormal8, unlike the seven after each
    ''' earlier group box.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PicBoxNormal8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Point is a structure, so mPrevPos holds its own X and Y, starts as (0, 0) until assigned,
    ''' and is copied on assignment rather than shared; being Private and not WithEvents, only code
    ''' inside collage can read or change it.
    ''' </summary>
    Private mPrevPos As Point
    ''' <summary>
    ''' _mouseDown starts False when the form is constructed and is Private to collage, so no other
    ''' class can set or clear it; it keeps its value between events until code in the class changes
    ''' it.
    ''' </summary>
    Private _mouseDown As Boolean
End Class
