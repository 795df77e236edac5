' Arranges nine windows, CreatePic1 to CreatePic9, into one of nine preset layouts chosen at
' random on each ScanBtn click, and records the chosen number as text in a label on the Menu form.
' Option Compare Text makes the branch tests on that label compare text without regard to case.
' The form fades in when shown and fades out while closing by stepping Opacity with sleeps on the
' UI thread. It can be dragged by its body or by MesgFont, and both drag handlers share mPrevPos.
' Every method swallows any exception it raises.
Option Compare Text

Public Class RandomCreate
    ''' <summary>
    ''' Last cursor position cached by the MouseMove handlers; it starts at (0,0), so a drag that
    ''' begins before any plain move measures from the top-left corner.
    ''' </summary>
    Private mPrevPos As New Point

''' <summary>
''' A bad path, or an object that is not a Byte array, is silently ignored.
''' </summary>
Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
Try
    Dim array9 As Byte() = CType(file, Byte())
    ' Passing False replaces any existing file at filepath instead of appending to it.
    My.Computer.FileSystem.WriteAllBytes(filepath, array9, False)
Catch
End Try
End Sub

Private Sub ScanClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ScanClose.Click
Try
' Closing raises FormClosing, so the fade-out below runs before the form disappears.
Me.Close()

Catch ex As Exception
End Try
End Sub
   
    Private Sub ScanBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanBtn.Click
Try
' The seed comes from a fresh GUID's hash, so every click builds a generator with a new seed.
Dim rnd As New Random(Guid.NewGuid().GetHashCode())
' Next's upper bound is exclusive, so the value is 1 to 9, one per branch below; it is stored as
' text and read back from the label for the tests.
My.Forms.Menu.rlab1.Text = rnd.Next(1, 10)

' Layout 1 zigzags from CreatePic1 at the bottom left up to CreatePic5 at (444,309) and back to
' CreatePic8 near the top. CreatePic1 is 29 pixels wider than the others.
If My.Forms.Menu.rlab1.Text = "1" Then
CreatePic1.Size = New Size(299, 190)
CreatePic2.Size = New Size(270, 190)
CreatePic3.Size = New Size(270, 190)
CreatePic4.Size = New Size(270, 190)
CreatePic5.Size = New Size(270, 190)
CreatePic6.Size = New Size(270, 190)
CreatePic7.Size = New Size(270, 190)
CreatePic8.Size = New Size(270, 190)
CreatePic9.Size = New Size(270, 190)

CreatePic1.Location = New Point(5, 658)
CreatePic2.Location = New Point(124, 580)
CreatePic3.Location = New Point(238, 490)
CreatePic4.Location = New Point(349, 396)
CreatePic5.Location = New Point(444, 309)
CreatePic6.Location = New Point(353, 180)
CreatePic7.Location = New Point(228, 101)
CreatePic8.Location = New Point(98, 23)

' CreatePic1 to CreatePic8 are always moved; CreatePic9 is shown only when CPlayer's list has a
' selection, because SelectedIndex is -1 when nothing is selected.
If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
' CreatePic9 lands on CreatePic3's spot.
CreatePic9.Location = New Point(238, 490)

ElseIf My.Forms.Menu.rlab1.Text = "2" Then
CreatePic1.Size = New Size(299, 190)
CreatePic2.Size = New Size(270, 190)
CreatePic3.Size = New Size(270, 190)
CreatePic4.Size = New Size(270, 190)
CreatePic5.Size = New Size(270, 190)
CreatePic6.Size = New Size(270, 190)
CreatePic7.Size = New Size(270, 190)
CreatePic8.Size = New Size(270, 190)
CreatePic9.Size = New Size(270, 190)

' Layout 2 runs the reverse way, from the top left down to CreatePic8 at the bottom left, where
' CreatePic9 is placed.
CreatePic1.Location = New Point(9, 6)
CreatePic2.Location = New Point(187, 114)
CreatePic3.Location = New Point(348, 198)
CreatePic4.Location = New Point(510, 289)
CreatePic5.Location = New Point(347, 396)
CreatePic6.Location = New Point(236, 490)
CreatePic7.Location = New Point(122, 581)
CreatePic8.Location = New Point(5, 658)

If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
CreatePic9.Location = New Point(5, 658)

ElseIf My.Forms.Menu.rlab1.Text = "3" Then
CreatePic1.Size = New Size(299, 190)
CreatePic2.Size = New Size(270, 190)
CreatePic3.Size = New Size(270, 190)
CreatePic4.Size = New Size(270, 190)
CreatePic5.Size = New Size(270, 190)
CreatePic6.Size = New Size(270, 190)
CreatePic7.Size = New Size(270, 190)
CreatePic8.Size = New Size(270, 190)
CreatePic9.Size = New Size(270, 190)

' Layouts 3 and 5 are identical: a cascade stepping down and right from (8,8) to (559,483), with
' CreatePic9 stacked on CreatePic8.
CreatePic1.Location = New Point(8, 8)

CreatePic2.Location = New Point(97, 72)
CreatePic3.Location = New Point(179, 144)
CreatePic4.Location = New Point(243, 216)
CreatePic5.Location = New Point(317, 285)
CreatePic6.Location = New Point(399, 360)
CreatePic7.Location = New Point(483, 417)
CreatePic8.Location = New Point(559, 483)

If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
CreatePic9.Location = New Point(559, 483)

ElseIf My.Forms.Menu.rlab1.Text = "4" Then
CreatePic1.Size = New Size(299, 190)
CreatePic2.Size = New Size(270, 190)
CreatePic3.Size = New Size(270, 190)
CreatePic4.Size = New Size(270, 190)
CreatePic5.Size = New Size(270, 190)
CreatePic6.Size = New Size(270, 190)
CreatePic7.Size = New Size(270, 190)
CreatePic8.Size = New Size(270, 190)
CreatePic9.Size = New Size(270, 190)

' Layout 4 uses two diagonal runs, CreatePic1 to CreatePic5 and CreatePic6 to CreatePic8.
CreatePic1.Location = New Point(16, 16)
CreatePic2.Location = New Point(151, 101)
CreatePic3.Location = New Point(279, 208)
CreatePic4.Location = New Point(415, 308)
CreatePic5.Location = New Point(541, 400)
CreatePic6.Location = New Point(12, 415)
CreatePic7.Location = New Point(114, 487)
CreatePic8.Location = New Point(216, 562)


If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
' (339,644) continues the second run one step past CreatePic8 at (216,562).
CreatePic9.Location = New Point(339, 644)

ElseIf My.Forms.Menu.rlab1.Text = "5" Then
CreatePic1.Size = New Size(299, 190)
CreatePic2.Size = New Size(270, 190)
CreatePic3.Size = New Size(270, 190)
CreatePic4.Size = New Size(270, 190)
CreatePic5.Size = New Size(270, 190)
CreatePic6.Size = New Size(270, 190)
CreatePic7.Size = New Size(270, 190)
CreatePic8.Size = New Size(270, 190)
CreatePic9.Size = New Size(270, 190)

CreatePic1.Location = New Point(8, 8)

CreatePic2.Location = New Point(97, 72)
CreatePic3.Location = New Point(179, 144)
CreatePic4.Location = New Point(243, 216)
CreatePic5.Location = New Point(317, 285)
CreatePic6.Location = New Point(399, 360)
CreatePic7.Location = New Point(483, 417)
CreatePic8.Location = New Point(559, 483)

If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
CreatePic9.Location = New Point(559, 483)

ElseIf My.Forms.Menu.rlab1.Text = "6" Then
CreatePic2.Size = New Size(270, 190)
CreatePic3.Size = New Size(270, 190)
CreatePic4.Size = New Size(270, 190)
CreatePic5.Size = New Size(270, 190)
CreatePic6.Size = New Size(270, 190)
CreatePic7.Size = New Size(270, 190)
CreatePic8.Size = New Size(270, 190)
CreatePic9.Size = New Size(270, 190)
' Layout 6 repeats the cascade of layout 3 but enlarges CreatePic1 to 850 by 603, so the other
' windows sit over it.
CreatePic1.Size = New Size(850, 603)

CreatePic1.Location = New Point(8, 8)
CreatePic2.Location = New Point(97, 72)
CreatePic3.Location = New Point(179, 144)
CreatePic4.Location = New Point(243, 216)
CreatePic5.Location = New Point(317, 285)
CreatePic6.Location = New Point(399, 360)
CreatePic7.Location = New Point(483, 417)
CreatePic8.Location = New Point(559, 483)

If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
CreatePic9.Location = New Point(559, 483)

CreatePic9.WindowState = FormWindowState.Minimized
CreatePic9.WindowState = FormWindowState.Normal

ElseIf My.Forms.Menu.rlab1.Text = "7" Then
' Layouts 7 to 9 tile a grid starting at (0,25) and spanning about 874 by 631 pixels. For example,
' CreatePic1 covers x 0 to 239 and CreatePic2 starts at 238, so neighbouring tiles overlap by one
' pixel.
CreatePic1.Size = New Size(239, 222)
CreatePic2.Size = New Size(239, 443)
CreatePic3.Size = New Size(398, 265)
CreatePic4.Size = New Size(210, 179)
CreatePic5.Size = New Size(239, 222)
CreatePic6.Size = New Size(477, 189)
CreatePic7.Size = New Size(210, 189)
CreatePic8.Size = New Size(189, 367)

CreatePic1.Location = New Point(0, 25)
CreatePic2.Location = New Point(238, 25)
CreatePic3.Location = New Point(476, 25)
CreatePic4.Location = New Point(476, 289)
CreatePic5.Location = New Point(0, 246)
CreatePic6.Location = New Point(0, 467)
CreatePic7.Location = New Point(476, 467)
CreatePic8.Location = New Point(685, 289)

If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
CreatePic9.Location = New Point(0, 25)
' In layouts 7 to 9, CreatePic9 takes both the place and the size of one tile: CreatePic1 here,
' CreatePic5 in layout 8 and CreatePic3 in layout 9.
CreatePic9.Size = CreatePic1.Size

ElseIf My.Forms.Menu.rlab1.Text = "8" Then
CreatePic1.Size = New Size(239, 222)
CreatePic2.Size = New Size(239, 443)
CreatePic3.Size = New Size(398, 265)
CreatePic4.Size = New Size(210, 179)
CreatePic5.Size = New Size(239, 222)
CreatePic6.Size = New Size(477, 189)
CreatePic7.Size = New Size(210, 189)
CreatePic8.Size = New Size(189, 367)

CreatePic1.Location = New Point(0, 25)
CreatePic2.Location = New Point(238, 25)
CreatePic3.Location = New Point(476, 25)
CreatePic4.Location = New Point(476, 289)
CreatePic5.Location = New Point(0, 246)
CreatePic6.Location = New Point(0, 467)
CreatePic7.Location = New Point(476, 467)
CreatePic8.Location = New Point(685, 289)

If CPlayer.CreateListBox1.SelectedIndex < 0 Then
    Exit Sub
End If

CreatePic9.Show()
CreatePic9.Location = New Point(0, 246)
CreatePic9.Size = CreatePic5.Size

ElseIf My.Forms.Menu.rlab1.Text = "9" Then
CreatePic1.Size = New Size(239, 222)
CreatePic2.Size = New Size(239, 443)
CreatePic3.Size = New Size(398, 265)
CreatePic4.Size = New Size(210, 179)
CreatePic5.Size = New Size(239, 222)
CreatePic6.Size = New Size(477, 189)
CreatePic7.Size = New Size(210, 189)
CreatePic8.Size = New Size(189, 367)

CreatePic1.Location = New Point(0, 25)
CreatePic2.Location = New Point(238, 25)
CreatePic3.Location = New Point(476, 25)
CreatePic4.Location = New Point(476, 289)
CreatePic5.Location = New Point(0, 246)
CreatePic6.Location = New Point(0, 467)
CreatePic7.Location = New Point(476, 467)
CreatePic8.Location = New Point(685, 289)

' Being the last branch, this positive test has the same effect as the Exit Sub guard used in the
' other branches.
If CPlayer.CreateListBox1.SelectedIndex >= 0 Then
    CreatePic9.Show()
    CreatePic9.Location = New Point(476, 25)
    CreatePic9.Size = CreatePic3.Size
End If

End If

Catch ex As Exception
End Try
    End Sub


''' <summary>
''' Fades out while the close proceeds, because the close is never cancelled. Opacity steps 0.9, 0.8
''' and so on down to 0.1, nine steps of 50 ms, which blocks the UI thread for about 450 ms.
''' </summary>
Private Sub RandomCreate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
Try
 Dim opac As Integer = 90
           While True
                If opac < 10 Then
                    Exit While
                Else
                    ' In VB the / operator always yields a Double, so 90 / 100 gives 0.9 and not
                    ' 0.
                    Me.Opacity = (opac / 100)
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)


                    ' When opac reaches 0 the test above ends the loop, so opacity never drops
                    ' below 0.1.
                    opac = (opac - 10)

                End If
           End While


Catch ex As Exception
End Try
End Sub

Private Sub RandomCreate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    Try
       ' Key presses on this form are handed to CPlayer's routine.
       CPlayer.keydwnRoutine()

    Catch ex As Exception
    End Try
End Sub

Private Sub RandomCreate_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
Try
    Me.AllowTransparency = True

    ' Pixels painted pure black become see-through.
    Me.TransparencyKey = Color.Black

    ' The form starts fully invisible so that the Shown handler can fade it in from zero.
    Me.Opacity = 0.0
Catch
End Try
End Sub

Private Sub RandomCreate_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
Try
    ' Opacity climbs in steps of 0.1, sleeping 100 ms each time, so the form fades in over about
    ' 1.1 s once shown and the UI thread is blocked meanwhile.
    Dim opac As Double = 0.0

    Do

            Me.Opacity = opac

            Me.Refresh()

            System.Threading.Thread.Sleep(100)

        opac = (opac + 0.1)
    Loop While opac <= 1.1

Catch
End Try
 End Sub

Private Sub RandomCreate_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
Try
Dim mDistance As Size

    ' Offset of the cursor from the cached position, in this form's client coordinates.
    mDistance = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

    ' Did user move mouse while holding left button?
    If e.Button = Windows.Forms.MouseButtons.Left Then
        Me.Location += mDistance ' Yes, move Form
        ' Once the form has moved by mDistance, the unmoved cursor sits at e.Location minus
        ' mDistance relative to the form. For example, with the cursor at (50,40) and the cache at
        ' (45,40), the form moves 5 pixels right and the cache stays (45,40), so the next event
        ' measures only new motion.
        mPrevPos = e.Location - mDistance ' Adjust cached mouse position
    Else
        mPrevPos = e.Location ' No, just cache mouse position
    End If
Catch
End Try
End Sub

    Private Sub ScanPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanPics.Click
Try
' Only this form is minimized; the CreatePic windows keep their state.
Me.WindowState = FormWindowState.Minimized
Catch ex As Exception
End Try
    End Sub

    Private Sub MesgFont_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgFont.MouseMove
Try
   Dim mDistance As Size

    ' The same drag logic as the form's own MouseMove handler, applied while the cursor is over
    ' MesgFont and sharing the same mPrevPos cache.
    mDistance = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

    ' Did user move mouse while holding left button?
    If e.Button = Windows.Forms.MouseButtons.Left Then
        Me.Location += mDistance ' Yes, move Form
        mPrevPos = e.Location - mDistance ' Adjust cached mouse position
    Else
        mPrevPos = e.Location ' No, just cache mouse position
    End If
Catch
End Try
    End Sub
End Class
