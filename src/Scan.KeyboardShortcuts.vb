' Keyboard shortcuts for the Scan form, plus two click handlers that only show a notice. One
' KeyDown handler tests the pressed key in a series of independent If blocks, most with their own
' Try. Those blocks drive the CPlayer form, the REVERSEPLAYER and FOWARDPLAYER picture boxes and
' the Menu form's Unpause button. Most playback keys act only while CPlayer.ViewReprod1 is
' checked. Each play path calls CPlayer.player1 and then sets the same button states, and some
' paths also start Timer1 and Timer7. Option Compare Text makes the TCount checks below text
' comparisons rather than numeric ones.
Option Compare Text

Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class Scan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every block is a separate If rather than an ElseIf, so one key press can pass several tests.
    ''' Any exception that is not caught inside a block ends the handler silently through the outer
    ''' Catch.
    ''' </summary>
    Private Sub Scan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            ' My.Computer.Keyboard reads the current state of the Ctrl key, not a flag carried in
            ' e.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.T Then 'CTRL + T
                Try
                    PelneliaSelect.Show()
                    ' Show alone leaves a minimized window minimized, and setting WindowState to
                    ' Normal restores it.
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch ex As Exception
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then 'CTRL + Q
                Try

                    ' The setting is cleared first, then CPlayer closes, then Menu closes. A
                    ' failure at any step skips the steps after it in this block.
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch ex As Exception
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.C Then 'CTRL + C
                Try

                    ' The Print Screen key is sent through SendKeys, so whatever handles that key
                    ' does the capture.
                    SendKeys.Send("{PRTSC}")
                Catch ex As Exception
                End Try
            End If

            If e.KeyCode = Keys.F1 Then
                Try
                    ' The embedded guide is written to a fixed path each time. If that write
                    ' fails and no earlier copy exists, the guide is not opened and the website
                    ' still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)

                    ' If starting the PDF throws, the Catch also skips opening the website on the
                    ' next line.
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.productsite.example")
                Catch ex As Exception

                End Try

            End If
            If e.KeyCode = Keys.F7 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        ' TCount gets the item count formatted with no decimals, so the test below
                        ' compares it as text.
                        CPlayer.TCount.Text = FormatNumber(CStr((CPlayer.ChordsDJList1.Items.Count)), 0)

                        ' Under Option Compare Text this is a string test: "3" > "0" is true and
                        ' "0" > "0" is false. An empty list therefore starts nothing, and the
                        ' timers start only inside this test.
                        If CPlayer.TCount.Text > "0" Then
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True

                            CPlayer.Unpause1.Enabled = True


                            CPlayer.player1()
                            CPlayer.cmplayer1.Visible = True

                            CPlayer.Unpause1.Enabled = True
                            CPlayer.Unpause1.Visible = False
                            CPlayer.backselec1.Enabled = True
                            CPlayer.fowardselec1.Enabled = True

                            My.Forms.Menu.Unpause.Enabled = True

                            CPlayer.Timer1.Start()

                            CPlayer.Timer7.Start()
                        End If

                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then
                        Dim Saveitem As Integer = CPlayer.ChordsDJList1.SelectedIndex
                        Saveitem = CPlayer.ChordsDJList1.SelectedIndex
                        ' A new Random is created on each key press, seeded from a Guid.
                        Dim Rnd As New Random(Guid.NewGuid().GetHashCode())
                        Dim NumeroVocalesEnPalabra As Integer = CInt(CStr((CPlayer.ChordsDJList1.Items.Count)))

                        ' Next excludes its upper bound, so with 5 items the pick is 1 to 5. With
                        ' 0 items Next(1, 1) returns 1, the list then rejects index 0, and the
                        ' outer Catch ends the handler.
                        CPlayer.randomnum.Text = CStr(Rnd.Next(1, NumeroVocalesEnPalabra + 1))

                        ' randomnum keeps the 1-based pick, and subtracting 1 gives the list's
                        ' 0-based index. The selection changes before player1 is called.
                        CPlayer.ChordsDJList1.SelectedIndex = CInt(CPlayer.randomnum.Text) - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True


                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True

                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True

                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        ' The shown position is 1-based, so SelectedIndex 4 displays as 5.
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' The auto-open steps run only while PlayerGroup1 is not 195 high and
                        ' AutoOpenPlayers is checked. They swap Groupdown for GroupUp and enable
                        ' Timer50.
                        If Not CPlayer.PlayerGroup1.Height = 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True

                            End If
                        End If


                        CPlayer.Timer1.Start()

                        CPlayer.Timer7.Start()

                    Else
                        ' When neither repeat nor random is checked, the current selection plays
                        ' without the index moving.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()


                        CPlayer.cmplayer1.Visible = True

                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True

                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = FormatNumber(CStr((CPlayer.ChordsDJList1.Items.Count)), 0)

                        ' trackPlayer1Notplay receives the raw count, while TCount above gets the
                        ' formatted form.
                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                        If Not CPlayer.PlayerGroup1.Height = 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True

                            End If
                        End If

                        CPlayer.Timer1.Start()

                        CPlayer.Timer7.Start()

                    End If
                End If
            End If
            ' This F6 path runs only while ViewReprod1 is unchecked. The later F6 block needs it
            ' checked, so one press takes exactly one of the two.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then

                Try
                    ' This is again a text comparison. "0", and any string that orders before it,
                    ' leaves through Exit Try, which jumps past End Try with no playback.
                    If CPlayer.TCount.Text < "0" OrElse CPlayer.TCount.Text = "0" Then
                        Exit Try
                    Else
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()


                        CPlayer.cmplayer1.Visible = True

                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True

                        My.Forms.Menu.Unpause.Enabled = True

                    End If
                Catch ex As Exception
                End Try
            End If


            If e.KeyCode = Keys.F9 Then

                ' Hiding the player, the list and the group leaves playback state alone, and F10
                ' shows the same three controls again.
                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False
                'F9   -Hide Playlist

            End If
            If e.KeyCode = Keys.F10 Then

                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True

            End If
            If e.KeyCode = Keys.F5 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    ' Steps back one item. At the first item the index stays, and that item
                    ' plays again.
                    Try

                        'backsel para tocar tema anterior

                        If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1

                        ' The same state as the other play paths: both picture boxes enabled,
                        ' Unpause1 enabled but hidden, and back and forward enabled.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True


                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True

                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True

                        My.Forms.Menu.Unpause.Enabled = True

                        ' The labels are read after the index change, so they show the item that
                        ' player1 was called for.
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1

                    Catch ex As Exception
                    End Try
                End If
            End If
            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' Stopping shows the play, pause and unpause buttons but disables
                        ' Unpause1, the reverse of the play paths, which hide it. Menu's Unpause
                        ' stays enabled either way.
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True

                        CPlayer.Unpause1.Enabled = False
                        'pausa tema - Puasa el tema actual
                        CPlayer.Timer1.Stop()

                        ' The timers stop before the progress bar resets and both URLs are
                        ' cleared, for CPlayer's player and for CreatePic5's player.
                        CPlayer.Timer7.Stop()

                        CPlayer.ProgressBar1.Value = 0

                        CPlayer.cmplayer1.URL = ""   'detiene el tema actual

                        CreatePic5.cmplayer1.URL = ""
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch ex As Exception
                    End Try


                End If
            End If

            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try 'F8 -Forward next track
                        ' At least two items are needed. At the last item the new index equals
                        ' Items.Count, the list throws, and the inner Catch skips playback and
                        ' leaves the labels unchanged.
                        If CPlayer.ChordsDJList1.Items.Count > 1 Then
                            Try

                                ' Nothing guards against no selection. SelectedIndex -1 becomes 0,
                                ' which selects and plays the first item.
                                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1

                                REVERSEPLAYER.CreatePictureBox1.Enabled = True
                                FOWARDPLAYER.CreatePictureBox1.Enabled = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.player1()
                                CPlayer.cmplayer1.Visible = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.Unpause1.Visible = False
                                CPlayer.backselec1.Enabled = True
                                CPlayer.fowardselec1.Enabled = True
                                My.Forms.Menu.Unpause.Enabled = True

                                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1

                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both click handlers only show the same paid-version notice, and vbCr pairs put blank lines
    ''' between its parts.
    ''' </summary>
    Private Sub anadirEnlace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenLinks.Click
        Try
            MsgBox("This Setting is available in our Paid Version." + vbCr + vbCr + "Please purchase the [ PELNELIA PROFESSIONAL ]" + vbCr + "Paid Version at: [ www.vendorsite.example ]")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the same notice as the handler above and changes no state.
    ''' </summary>
    Private Sub AddLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLinks.Click
        Try
            MsgBox("This Setting is available in our Paid Version." + vbCr + vbCr + "Please purchase the [ PELNELIA PROFESSIONAL ]" + vbCr + "Paid Version at: [ www.vendorsite.example ]")
        Catch ex As Exception
        End Try
    End Sub
End Class
