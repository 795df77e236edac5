' Two checkbox handlers on the PelneliaSelect form switch display modes across many other forms.
' MaxiMode shows or hides the four panels of CreatePic1. VideoWeb, when checked, minimizes or
' hides nearly every form, fades CreatePic5 out, waits, fades it back in maximized with yellow
' panels, and starts Timer7. When VideoWeb is unchecked, it stops Timer7 and restores every form
' to normal, visible and opaque. Both handlers discard any exception, so a failure partway through
' leaves the forms in whatever state the code had reached.
Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Threading
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    Private Sub MaxiMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxiMode.CheckedChanged
        Try
            ' Only the Checked state shows the panels. Unchecked and Indeterminate both fall to
            ' the Else branch and hide them.
            If MaxiMode.CheckState = CheckState.Checked Then

                CreatePic1.Panel1.Visible = True
                CreatePic1.Panel2.Visible = True
                CreatePic1.Panel3.Visible = True
                CreatePic1.Panel4.Visible = True
                ' The dark gray is applied only when showing. Hiding leaves the panels' last color
                ' in place.
                CreatePic1.Panel1.BackColor = Color.DarkGray
                CreatePic1.Panel2.BackColor = Color.DarkGray
                CreatePic1.Panel3.BackColor = Color.DarkGray
                CreatePic1.Panel4.BackColor = Color.DarkGray
            Else
                CreatePic1.Panel1.Visible = False
                CreatePic1.Panel2.Visible = False
                CreatePic1.Panel3.Visible = False
                CreatePic1.Panel4.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub VideoWeb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoWeb.CheckedChanged

        Try

            If VideoWeb.Checked = True Then
                'MAXI MODE
                Me.WindowState = FormWindowState.Minimized
                CreatePic18.WindowState = FormWindowState.Minimized

                'On cache tous les form
                CreatePic4.Visible = False
                ' CreatePic4, CreatePic1, CPlayer and the others are hidden outright. CreatePic3,
                ' CreatePic17, PLAYLISTCOLOR and CreatePic2 are only minimized, and they are set
                ' visible again after the fade-in.
                CreatePic1.Visible = False
                CPlayer.Visible = False
                CreatePic13.Visible = False
                CreatePic14.Visible = False
                CreatePic15.Visible = False
                CreatePic16.Visible = False
                CreateText16.Visible = False
                CreatePic12.Visible = False
                CreatePic9.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreatePic8.Visible = False
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic17.WindowState = FormWindowState.Minimized
                PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                CreatePic2.WindowState = FormWindowState.Minimized

                ' A maximized CreatePic5 fades out on screen. Otherwise it is minimized first, so
                ' it turns transparent without a visible fade.
                If CreatePic5.WindowState = FormWindowState.Maximized Then

                    'On fade le fond ecran
                    For i As Integer = 90 To 10 Step -10
                        ' i runs 90, 80 … 10, giving opacities 0.9 down to 0.1. That is nine steps
                        ' of 50 ms, about 450 ms, before the final 0 below.
                        CreatePic5.Opacity = i / 100
                        ' Refresh repaints each step, because the sleep on the same thread keeps
                        ' normal paint messages from being processed.
                        CreatePic5.Refresh()
                        Thread.Sleep(50)
                    Next
                    CreatePic5.Opacity = 0
                Else
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                End If

                ' Pauses five seconds on the calling thread before CreatePic5 returns maximized.
                ' The handler does not return until the whole sequence has finished.
                Thread.Sleep(5000)
                CreatePic5.WindowState = FormWindowState.Maximized
                'Unfade
                For i As Double = 0 To 1.1 Step 0.1

                    ' Opacity rises in 0.1 steps with 100 ms between them, so the fade-in takes
                    ' roughly a second.
                    CreatePic5.Opacity = i
                    CreatePic5.Refresh()
                    Thread.Sleep(100)
                Next
                ' Sets opacity again after the loop, so the form ends fully opaque whatever value
                ' the last loop step left.
                CreatePic5.Opacity = 100
                CreatePic5.Visible = True
                CreatePic3.Visible = True
                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic2.Visible = True
                CreatePic5.Panel1.Visible = True
                CreatePic5.Panel2.Visible = True
                CreatePic5.Panel3.Visible = True
                CreatePic5.Panel4.Visible = True
                ' Yellow panels mark this mode on CreatePic5, as dark gray does for CreatePic1
                ' under MaxiMode.
                CreatePic5.Panel1.BackColor = Color.Yellow
                CreatePic5.Panel2.BackColor = Color.Yellow
                CreatePic5.Panel3.BackColor = Color.Yellow
                CreatePic5.Panel4.BackColor = Color.Yellow
                ' Timer7 runs only while this mode is on, and the Else branch disables it before
                ' restoring anything.
                Timer7.Enabled = True


            Else
                'Quitter le MAXI MODE
                Timer7.Enabled = False
                Try
                    ' Window states are reset to Normal first, then visibility, then opacity.
                    ' CreatePic12, CreatePic4 and CreatePic1 only get their visibility back, since
                    ' entering the mode only hid them.
                    CreatePic16.WindowState = FormWindowState.Normal
                    CreatePic15.WindowState = FormWindowState.Normal
                    CreatePic17.WindowState = FormWindowState.Normal
                    CreatePic13.WindowState = FormWindowState.Normal
                    CreatePic14.WindowState = FormWindowState.Normal
                    CreatePic9.WindowState = FormWindowState.Normal
                    CreatePic5.WindowState = FormWindowState.Normal
                    CreatePic6.WindowState = FormWindowState.Normal
                    CreatePic7.WindowState = FormWindowState.Normal
                    CreatePic8.WindowState = FormWindowState.Normal
                    CreatePic2.WindowState = FormWindowState.Normal
                    CreatePic3.WindowState = FormWindowState.Normal
                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                    CreateText16.WindowState = FormWindowState.Normal
                    CreatePic18.WindowState = FormWindowState.Normal
                    CPlayer.WindowState = FormWindowState.Normal
                    CreateText16.Visible = True
                    CreatePic13.Visible = True
                    CreatePic14.Visible = True
                    CreatePic15.Visible = True
                    CreatePic16.Visible = True
                    CreatePic12.Visible = True
                    CreatePic4.Visible = True
                    CreatePic1.Visible = True
                    CPlayer.Visible = True
                    CreatePic2.Visible = True
                    CreatePic3.Visible = True
                    CreatePic9.Visible = True
                    CreatePic6.Visible = True
                    CreatePic7.Visible = True
                    CreatePic8.Visible = True
                    CreatePic17.Visible = True
                    PLAYLISTCOLOR.Visible = True
                    CreateText16.Visible = True
                    ' Opacity is reset on CreatePic5 and five other forms, so leaving the mode
                    ' ends with them opaque even if entering it stopped partway through the fade.
                    CreatePic5.Opacity = 100
                    CreatePic8.Opacity = 100
                    CreatePic2.Opacity = 100
                    CreatePic3.Opacity = 100
                    CreatePic17.Opacity = 100
                    PLAYLISTCOLOR.Opacity = 100
                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
