' A timed switch and a set of buttons control which display form is in front and whether each
' shows its picture or its player control. Every tick of Timer5 draws a random number and
' maximizes one of CreatePic3, CreatePic2, CreatePic17 or PLAYLISTCOLOR while minimizing the other
' three. Each ViewVidScr button acts on one display form reached through My.Forms, which creates
' that form's default instance on first access. It hides the form's picture box, or its table
' layout and browser, and docks cmplayer1 to fill the form. Every handler swallows exceptions, so
' a failed change leaves the forms as they were without any message.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only one form is maximized after a normal tick; the timer's interval, set elsewhere, decides
    ''' how often the front form can change.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            Dim number1 As Integer
            ' A new generator is built on each tick and seeded from a fresh Guid's hash rather
            ' than the default seed, so generators created in quick succession do not repeat the
            ' same sequence.
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 10) excludes its upper bound, so number1 is 1 to 9. The branches below give
            ' CreatePic2 three of those nine values (2, 5, 7) and each other form two: CreatePic3
            ' gets 1 and 8, CreatePic17 gets 3 and 6, PLAYLISTCOLOR gets 4 and 9. CreatePic2 is
            ' therefore picked on about a third of ticks.
            number1 = r.Next(1, 10)
            If number1 = 1 Then
                ' Each branch has its own Try. If one assignment throws, for example because that
                ' form was disposed, the remaining assignments in that branch are skipped, and the
                ' forms can be left partly changed until the next tick.
                Try
                    ' The chosen form is maximized before the others are minimized, so it is
                    ' already full size when the others leave the screen.
                    My.Forms.CreatePic3.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                Catch
                End Try
            ElseIf number1 = 2 Then
                Try
                    My.Forms.CreatePic2.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                Catch
                End Try
            ElseIf number1 = 3 Then
                Try

                    My.Forms.CreatePic17.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                Catch
                End Try
            ElseIf number1 = 4 Then
                Try
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf number1 = 5 Then
                Try
                    My.Forms.CreatePic2.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf number1 = 6 Then
                Try
                    My.Forms.CreatePic17.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf number1 = 7 Then
                Try
                    My.Forms.CreatePic2.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                Catch
                End Try
            ElseIf number1 = 8 Then
                Try
                    My.Forms.CreatePic3.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf number1 = 9 Then
                Try
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic3.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf number1 = 10 Then
                Try
                    My.Forms.CreatePic3.WindowState = FormWindowState.Maximized
                    My.Forms.CreatePic2.WindowState = FormWindowState.Minimized
                    My.Forms.CreatePic17.WindowState = FormWindowState.Minimized
                    My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches CreatePic2 from its picture view to its player view. ViewVidScr2 through
    ''' ViewVidScr4 do the same for CreatePic3, CreatePic17 and PLAYLISTCOLOR.
    ''' </summary>
    Private Sub ViewVidScr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVidScr.Click
        Try
            ' The picture box is undocked and hidden before the player is set to Fill, so the
            ' player alone occupies the form's client area. Nothing here reverses this, so the
            ' picture stays hidden after later clicks.
            My.Forms.CreatePic2.CreatePictureBox1.Dock = DockStyle.None
            My.Forms.CreatePic2.CreatePictureBox1.Visible = False
            My.Forms.CreatePic2.cmplayer1.Dock = DockStyle.Fill
            My.Forms.CreatePic2.cmplayer1.Visible = True
            ' Update paints any pending invalid regions at once, and Refresh then invalidates and
            ' repaints the whole player. Focus sends keyboard input to the player, which works
            ' only if its form can take focus.
            My.Forms.CreatePic2.cmplayer1.Update()
            My.Forms.CreatePic2.cmplayer1.Refresh()
            My.Forms.CreatePic2.cmplayer1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same picture-to-player switch, applied to CreatePic3.
    ''' </summary>
    Private Sub ViewVidScr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVidScr2.Click
        Try
            My.Forms.CreatePic3.CreatePictureBox1.Dock = DockStyle.None
            My.Forms.CreatePic3.CreatePictureBox1.Visible = False
            My.Forms.CreatePic3.cmplayer1.Dock = DockStyle.Fill
            My.Forms.CreatePic3.cmplayer1.Visible = True
            My.Forms.CreatePic3.cmplayer1.Update()
            My.Forms.CreatePic3.cmplayer1.Refresh()
            My.Forms.CreatePic3.cmplayer1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same picture-to-player switch, applied to CreatePic17.
    ''' </summary>
    Private Sub ViewVidScr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVidScr3.Click
        Try
            My.Forms.CreatePic17.CreatePictureBox1.Dock = DockStyle.None
            My.Forms.CreatePic17.CreatePictureBox1.Visible = False
            My.Forms.CreatePic17.cmplayer1.Dock = DockStyle.Fill
            My.Forms.CreatePic17.cmplayer1.Visible = True
            My.Forms.CreatePic17.cmplayer1.Update()
            My.Forms.CreatePic17.cmplayer1.Refresh()
            My.Forms.CreatePic17.cmplayer1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same picture-to-player switch, applied to PLAYLISTCOLOR, which Timer5 also rotates like a
    ''' CreatePic form.
    ''' </summary>
    Private Sub ViewVidScr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVidScr4.Click
        Try
            My.Forms.PLAYLISTCOLOR.CreatePictureBox1.Dock = DockStyle.None
            My.Forms.PLAYLISTCOLOR.CreatePictureBox1.Visible = False
            My.Forms.PLAYLISTCOLOR.cmplayer1.Dock = DockStyle.Fill
            My.Forms.PLAYLISTCOLOR.cmplayer1.Visible = True
            My.Forms.PLAYLISTCOLOR.cmplayer1.Update()
            My.Forms.PLAYLISTCOLOR.cmplayer1.Refresh()
            My.Forms.PLAYLISTCOLOR.cmplayer1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other buttons, this one acts on CreatePic9, which Timer5 never maximizes or
    ''' minimizes. It hides two controls instead of one and does not repaint or focus the player.
    ''' </summary>
    Private Sub ViewVidScr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewVidScr5.Click
        Try
            ' The table layout and the web browser are both undocked and hidden before cmplayer1
            ' is set to Fill, so neither takes space from the player.
            My.Forms.CreatePic9.TableLayoutPanel1.Dock = DockStyle.None
            My.Forms.CreatePic9.TableLayoutPanel1.Visible = False
            My.Forms.CreatePic9.WebBrowser1.Dock = DockStyle.None
            My.Forms.CreatePic9.WebBrowser1.Visible = False
            My.Forms.CreatePic9.cmplayer1.Dock = DockStyle.Fill
            My.Forms.CreatePic9.cmplayer1.Visible = True
        Catch ex As Exception

        End Try
    End Sub
End Class
