' Event handlers of the CPlayer form that move, restyle and switch its controls. A timer tick
' hides a set of selection controls and moves twenty-five icon and view controls to positions
' built from random numbers, then keeps firing every seven seconds. Dialog handlers apply a chosen
' font or colour to Screener.scrnMovText, text-changed handlers blank a companion box when a
' search box is edited, and label clicks switch TabControl6 pages. Two groups of check boxes,
' PlayerSs1 to PlayerSs8 and PlayerSF1b to PlayerSF8b, are kept to one tick by handlers that
' untick the other boxes, and each untick raises the cleared box's own CheckedChanged handler in
' turn. Every handler swallows exceptions and leaves in place whatever it had already changed.
Option Compare Text
Imports System.IO.File
Imports System.IO.SearchOption
Imports System.IO.Path
Imports System.Math
Imports System.Array
Imports System.Security.Permissions
Imports System.Media
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Win32
Imports System.Security.AccessControl
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.ApplicationServices
Imports AxWMPLib

Partial Public Class CPlayer

    ''' <summary>
    ''' Runs on each Timer367 tick. The menus and size buttons are hidden first, so they stay hidden
    ''' even when a later step in this method fails.
    ''' </summary>
    Private Sub Timer367_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer367.Tick
        Try
            PicturesMainSel.Visible = False
            ConfigMainSel.Visible = False
            PlayersMainSel.Visible = False
            MiscMainSel.Visible = False
            HelpMainSel.Visible = False
            IconProfSelect.Visible = False
            IconSimpSelect.Visible = False
            cmChangeSz.Visible = False
            cmChangeSz2.Visible = False

            ' Setting the interval inside the tick makes each later tick come seven seconds after
            ' this one, whatever interval the timer started with.
            Timer367.Interval = 7000

            Dim x As Integer
            Dim y As Integer
            Dim x2 As Integer
            Dim y2 As Integer
            Dim x3 As Integer
            Dim y3 As Integer

            ' Each generator is seeded from the hash of a fresh Guid, so generators created in the
            ' same instant still get different seeds rather than sharing a clock-based seed.
            Dim generator1 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim generator2 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())

            Dim generator3 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim generator4 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())

            Dim generator5 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim generator6 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())

            ' Next(0, 900) returns 0 to 899 because the upper bound is exclusive. x, x2 and x3 are
            ' successive draws from generator1, and y, y2 and y3 are successive draws from
            ' generator2.
            x = generator1.Next(0, 900)
            y = generator2.Next(0, 900)
            x2 = generator1.Next(0, 900)
            y2 = generator2.Next(0, 900)
            x3 = generator1.Next(0, 900)
            y3 = generator2.Next(0, 900)

            ' Each coordinate adds two draws and subtracts a third, so it falls between -899 and
            ' 1798 and can lie left of or above the container's origin. For example, x=100,
            ' x2=200, x3=50, y=300, y2=400 and y3=600 give (250, 500).
            PicContrlsIcon.Location = New Point(x + x2 - x3, y - y2 + y3)
            ViewAllFrontPictures.Location = New Point(y + x - x3, y - y2 + y3)
            PicWebPanel.Location = New Point(x + x2 - y2, y - x3 + y3)

            Functions.Location = New Point(x + x2 - y3, y - y2 + x3)
            tracksInf.Location = New Point(y2 + x2 - x3, y - x + y3)
            OpenMixingIcon.Location = New Point(x3 + y2 - x2, y - x + y3)

            SongFunctionAccessMnu.Location = New Point(y3 + x2 - x3, y - y2 + x)

            ' oneplayerview uses PicContrlsIcon's formula, as do playbview1, playbview6,
            ' playbview8, MovingIcons and CloseCollageM. All six get identical coordinates on
            ' every tick.
            oneplayerview.Location = New Point(x + x2 - x3, y - y2 + y3)
            ' twoplayerview shares its formula with tracksInf and playbview5. With the example
            ' draws above it goes to (400+200-50, 300-100+600) = (550, 800).
            twoplayerview.Location = New Point(y2 + x2 - x3, y - x + y3)
            eightplayerview.Location = New Point(x + y - x3, x2 - y2 + y3)

            playbview1.Location = New Point(x + x2 - x3, y - y2 + y3)
            ' x2 + x - y2 equals x + x2 - y2, so playbview2 and playbview7 both get PicWebPanel's
            ' coordinates.
            playbview2.Location = New Point(x2 + x - y2, y - x3 + y3)
            ' playbview3 repeats SongFunctionAccessMnu's formula, and AccessLocationSrc below
            ' repeats the formula used for Functions.
            playbview3.Location = New Point(y3 + x2 - x3, y - y2 + x)
            playbview4.Location = New Point(x + x2 - y, x3 - y2 + y3)
            playbview5.Location = New Point(y2 + x2 - x3, y - x + y3)
            playbview6.Location = New Point(x + x2 - x3, y - y2 + y3)
            playbview7.Location = New Point(x + x2 - y2, y - x3 + y3)
            playbview8.Location = New Point(x + x2 - x3, y - y2 + y3)

            AccessLocationSrc.Location = New Point(x + x2 - y3, y - y2 + x3)
            LoadAllWebPages.Location = New Point(y2 + y - x3, x2 - x + y3)

            MovingIcons.Location = New Point(x + x2 - x3, y - y2 + y3)
            StopIconMoving.Location = New Point(x + y2 - x3, y - x2 + y3)
            PlayNamePanelAccess.Location = New Point(y + x2 - x3, x - y2 + y3)
            ViewPlayNamesPnl.Location = New Point(y3 + x2 - y2, y - x3 + x)

            CloseCollageM.Location = New Point(x + x2 - x3, y - y2 + y3)

        Catch ex As Exception
            ' Any exception ends the tick silently. Controls moved before the failure keep their
            ' new places, and the rest keep their old ones.
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Only Cancel is tested, so any other dialog result applies the dialog's current font to
    ''' Screener.scrnMovText.
    ''' </summary>
    Private Sub ExtText2FontSize_Click(sender As Object, e As EventArgs) Handles ExtText2FontSize.Click
        Try
            Dim dr As DialogResult
            dr = FontDialog1.ShowDialog()
            If dr = DialogResult.Cancel Then
                ' Reset returns the dialog to its default settings, so after a cancel the next
                ' opening starts from the default font rather than the last one picked.
                FontDialog1.Reset()
                Exit Sub
            End If
            Screener.scrnMovText.Font = FontDialog1.Font
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' ColorDialog1 is shared with the back-colour handler. A colour picked in either handler is
    ''' therefore preselected when either one opens next, unless a cancel has reset the dialog in
    ''' between.
    ''' </summary>
    Private Sub ExtText2Color_Click(sender As Object, e As EventArgs) Handles ExtText2Color.Click
        Try
            Dim cr As DialogResult
            cr = ColorDialog1.ShowDialog()
            If cr = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Screener.scrnMovText.ForeColor = ColorDialog1.Color
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as ExtText2Color_Click, but the chosen colour becomes the background of
    ''' Screener.scrnMovText. A cancel here also resets the dialog for the fore-colour handler.
    ''' </summary>
    Private Sub ExtText2BackColor_Click(sender As Object, e As EventArgs) Handles ExtText2BackColor.Click
        Try
            Dim cr As DialogResult
            cr = ColorDialog1.ShowDialog()
            If cr = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Screener.scrnMovText.BackColor = ColorDialog1.Color
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Any edit of SongBox1, including clearing it, blanks SongTransitSaver. The test only skips
    ''' the assignment when the box is already empty.
    ''' </summary>
    Private Sub SongBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles SongBox1.TextChanged
        Try
            If SongTransitSaver.Text <> "" Then
                SongTransitSaver.Text = ""
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub fotoBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles fotoBox1.TextChanged
        Try
            ' This test differs from the song and index handlers. PictureTransitSaver is blanked
            ' unless it reads "Search Result", which Option Compare Text matches in any letter
            ' case, so that text survives edits of fotoBox1.
            If PictureTransitSaver.Text <> "Search Result" Then
                PictureTransitSaver.Text = ""
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same rule as SongBox1_TextChanged, applied to indexBox1 and IndexTransitSaver.
    ''' </summary>
    Private Sub indexBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles indexBox1.TextChanged
        Try
            If IndexTransitSaver.Text <> "" Then
                IndexTransitSaver.Text = ""
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The SongBox2, fotoBox2 and indexBox2 handlers repeat the first set's rules for the companion
    ''' boxes whose names end in 2.
    ''' </summary>
    Private Sub SongBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles SongBox2.TextChanged
        Try
            If SongTransitSaver2.Text <> "" Then
                SongTransitSaver2.Text = ""
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub fotoBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles fotoBox2.TextChanged
        Try
            ' PictureTransitSaver2 keeps "Search Result" in any letter case and is blanked for any
            ' other text, as in fotoBox1_TextChanged.
            If PictureTransitSaver2.Text <> "Search Result" Then
                PictureTransitSaver2.Text = ""
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub indexBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles indexBox2.TextChanged
        Try
            If IndexTransitSaver2.Text <> "" Then
                IndexTransitSaver2.Text = ""
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Label685 selects TabPage1, while GotoNextPage and Label687 both select TabPage2, so two
    ''' different controls open the same page.
    ''' </summary>
    Private Sub Label685_Click(sender As System.Object, e As System.EventArgs) Handles Label685.Click
        Try
            TabControl6.SelectedTab = TabPage1
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub GotoNextPage_Click(sender As System.Object, e As System.EventArgs) Handles GotoNextPage.Click
        Try
            TabControl6.SelectedTab = TabPage2
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub Label687_Click(sender As System.Object, e As System.EventArgs) Handles Label687.Click
        Try
            TabControl6.SelectedTab = TabPage2
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Label560 jumps straight to TabPage15 of TabControl6, and any exception from the selection is
    ''' swallowed.
    ''' </summary>
    Private Sub Label560_Click(sender As System.Object, e As System.EventArgs) Handles Label560.Click
        Try
            TabControl6.SelectedTab = TabPage15
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub PlayerSF1b_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSF1b.CheckedChanged
        Try
            ' The If compares CheckState with Checked, which leaves out the Indeterminate state.
            ' The Checked property used in the ElseIf is True for both Checked and Indeterminate.
            ' So an Indeterminate box clears nothing in its own handler, yet counts as ticked when
            ' other handlers test it.
            If PlayerSF1b.CheckState = CheckState.Checked Then
                ' Unticking PlayerSF2b or PlayerSF3b here raises that box's handler. Its ElseIf
                ' test then finds PlayerSF1b ticked and changes nothing. Boxes that are already
                ' unticked raise no event.
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF2b.Checked Or PlayerSF3b.Checked Or PlayerSF4b.Checked Or PlayerSF5b.Checked Or PlayerSF6b.Checked Or PlayerSF7b.Checked Or PlayerSF8b.Checked) Then
                ' Unticking this box clears the whole group, itself included, so the group can end
                ' with nothing ticked. A box cleared by another box's tick finds that box ticked and
                ' changes nothing, so the new tick stays.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked
            End If


        Catch ex As Exception
            Exit Sub
        End Try


    End Sub
    ''' <summary>
    ''' Keeps at most one of PlayerSs1 to PlayerSs8 ticked. Ticking PlayerSs1 clears the other
    ''' seven, and unticking it clears all eight when no other box is ticked.
    ''' </summary>
    Private Sub PlayerSf1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs1.CheckedChanged
        Try
            ' Ticking PlayerSs1 is the only way into the clearing branch. Any other change of
            ' PlayerSs1, including a change caused by another handler, goes to the ElseIf.
            If PlayerSs1.CheckState = CheckState.Checked Then
                ' Each untick of a ticked box re-enters that box's handler. That handler's ElseIf
                ' sees PlayerSs1 ticked and does nothing, so the re-entry stops after one level.
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs2.Checked Or PlayerSs3.Checked Or PlayerSs4.Checked Or PlayerSs5.Checked Or PlayerSs6.Checked Or PlayerSs7.Checked Or PlayerSs8.Checked) Then

                ' Reached when PlayerSs1 leaves the Checked state and no other box is Checked or
                ' Indeterminate. The other seven are then already unticked, so only PlayerSs1
                ' itself can change here, and only if it is Indeterminate.
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Same rule with PlayerSs2 as the box that stays ticked. The PlayerSs3 to PlayerSs8 handlers
    ''' below repeat it, each leaving its own box out of the clearing list and out of the ElseIf
    ''' test.
    ''' </summary>
    Private Sub PlayerSf2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs2.CheckedChanged
        Try
            If PlayerSs2.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs3.Checked Or PlayerSs4.Checked Or PlayerSs5.Checked Or PlayerSs6.Checked Or PlayerSs7.Checked Or PlayerSs8.Checked) Then

                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    Private Sub PlayerSf3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs3.CheckedChanged
        Try
            ' Example: PlayerSs1 is ticked and the user ticks PlayerSs3. This line unticks
            ' PlayerSs1, and PlayerSs1's handler finds PlayerSs3 ticked in its ElseIf test and
            ' stops. The remaining assignments hit boxes that are already unticked and raise no
            ' event, so only PlayerSs3 stays ticked.
            If PlayerSs3.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs2.Checked Or PlayerSs4.Checked Or PlayerSs5.Checked Or PlayerSs6.Checked Or PlayerSs7.Checked Or PlayerSs8.Checked) Then

                ' When PlayerSs3 is unticked with every other box clear, these assignments find
                ' the boxes already unticked, so the group stays empty and no further handler
                ' runs.
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked


            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    Private Sub PlayerSf4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs4.CheckedChanged
        Try
            ' Ticking PlayerSs4 while, say, PlayerSs7 is ticked unticks PlayerSs7. PlayerSs7's
            ' handler then sees PlayerSs4 ticked and leaves the group alone.
            If PlayerSs4.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs2.Checked Or PlayerSs3.Checked Or PlayerSs5.Checked Or PlayerSs6.Checked Or PlayerSs7.Checked Or PlayerSs8.Checked) Then

                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    Private Sub PlayerSf5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs5.CheckedChanged
        Try
            ' Same single-tick rule for PlayerSs5. A second box ticked from code rather than by
            ' the user goes through the same path, because CheckedChanged fires either way.
            If PlayerSs5.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs2.Checked Or PlayerSs3.Checked Or PlayerSs4.Checked Or PlayerSs6.Checked Or PlayerSs7.Checked Or PlayerSs8.Checked) Then

                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try


    End Sub
    Private Sub PlayerSf6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs6.CheckedChanged
        Try
            ' PlayerSs6's version. The clearing list and the ElseIf test both name the seven other
            ' boxes in the same order.
            If PlayerSs6.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs2.Checked Or PlayerSs3.Checked Or PlayerSs4.Checked Or PlayerSs5.Checked Or PlayerSs7.Checked Or PlayerSs8.Checked) Then

                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try


    End Sub
    Private Sub PlayerSf7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs7.CheckedChanged
        Try
            ' PlayerSs7's version. Because every PlayerSs handler clears the others before any of
            ' them can tick again, at most one box ends Checked after each change.
            If PlayerSs7.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs2.Checked Or PlayerSs3.Checked Or PlayerSs4.Checked Or PlayerSs5.Checked Or PlayerSs6.Checked Or PlayerSs8.Checked) Then

                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    Private Sub PlayerSf8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSs8.CheckedChanged
        Try
            ' For PlayerSs8 the clearing list and the ElseIf test both cover PlayerSs1 to
            ' PlayerSs7, which completes the symmetric set of eight handlers.
            If PlayerSs8.CheckState = CheckState.Checked Then
                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSs1.Checked Or PlayerSs2.Checked Or PlayerSs3.Checked Or PlayerSs4.Checked Or PlayerSs5.Checked Or PlayerSs6.Checked Or PlayerSs7.Checked) Then

                PlayerSs1.CheckState = CheckState.Unchecked
                PlayerSs2.CheckState = CheckState.Unchecked
                PlayerSs3.CheckState = CheckState.Unchecked
                PlayerSs4.CheckState = CheckState.Unchecked
                PlayerSs5.CheckState = CheckState.Unchecked
                PlayerSs6.CheckState = CheckState.Unchecked
                PlayerSs7.CheckState = CheckState.Unchecked
                PlayerSs8.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' PlayerSF group rule with PlayerSF2b as the ticked box. Ticking it clears the other seven,
    ''' and unticking it clears all eight when no other box is ticked.
    ''' </summary>
    Private Sub PlayerSF2b_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSF2b.CheckedChanged
        Try
            ' PlayerSF2b's version of the PlayerSF rule. The ElseIf test leaves PlayerSF2b out, so
            ' a tick on any other box blocks the clearing branch.
            If PlayerSF2b.CheckState = CheckState.Checked Then
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                ' Unticking PlayerSF1b or PlayerSF3b in this branch re-enters their handlers,
                ' whose ElseIf tests find PlayerSF2b ticked and stop.
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF3b.Checked Or PlayerSF4b.Checked Or PlayerSF5b.Checked Or PlayerSF6b.Checked Or PlayerSF7b.Checked Or PlayerSF8b.Checked) Then

                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' PlayerSF group rule with PlayerSF3b as the ticked box. Ticking it clears the other seven,
    ''' and unticking it clears all eight when no other box is ticked.
    ''' </summary>
    Private Sub PlayerSF3b_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerSF3b.CheckedChanged
        Try
            ' PlayerSF3b's version, with PlayerSF3b left out of both the clearing list and the
            ' ElseIf test.
            If PlayerSF3b.CheckState = CheckState.Checked Then
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                ' Unticking PlayerSF1b or PlayerSF2b here re-enters their handlers, whose ElseIf
                ' tests find PlayerSF3b ticked and change nothing.
                PlayerSF8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerSF1b.Checked Or PlayerSF2b.Checked Or PlayerSF4b.Checked Or PlayerSF5b.Checked Or PlayerSF6b.Checked Or PlayerSF7b.Checked Or PlayerSF8b.Checked) Then

                ' Reached only when PlayerSF3b is no longer Checked and no other box reports
                ' Checked. At that point only an Indeterminate PlayerSF3b actually changes.
                PlayerSF1b.CheckState = CheckState.Unchecked
                PlayerSF2b.CheckState = CheckState.Unchecked
                PlayerSF3b.CheckState = CheckState.Unchecked
                PlayerSF4b.CheckState = CheckState.Unchecked
                PlayerSF5b.CheckState = CheckState.Unchecked
                PlayerSF6b.CheckState = CheckState.Unchecked
                PlayerSF7b.CheckState = CheckState.Unchecked
                PlayerSF8b.CheckState = CheckState.Unchecked

            End If


        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

End Class
