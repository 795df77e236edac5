' Gives the sixteen frames on this form (CreatePic1 through CreatePic16, with PLAYLISTCOLOR in the
' tenth slot) random positions, widths and heights, and shows one numbered panel picked by the
' user. Each randomising handler builds its own Random, seeded from a fresh Guid's hash, and draws
' values with Next(0, 600), so each value lands in 0 to 599. It then assigns those values to the
' frames in a fixed order. The handlers share no state besides the frame controls, so they can be
' clicked in any order, and each one overwrites only its own property. Every handler has a Try
' block with an empty Catch, so a failure silently skips the remaining assignments.
Option Compare Text
Imports System.Data.OleDb
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a new x and y pair for each frame, in the same frame order as the width and height
    ''' handlers. Several frames, however, take coordinates drawn for earlier ones, so they line up
    ''' in rows. For example, if NP2 comes out as 250, then CreatePic2, CreatePic3 and CreatePic4
    ''' all get y = 250 and differ only in x.
    ''' </summary>
    Private Sub RandLocation_Click(sender As Object, e As EventArgs) Handles RandLocation.Click

        Try
            ' Seeding from the hash code of a new Guid gives each click a different starting
            ' point, so repeated clicks do not replay the same positions.
            Dim PICL1x As New Random(Guid.NewGuid().GetHashCode())
            Dim PICL1y As New Random(Guid.NewGuid().GetHashCode())
            Dim PICL2x As New Random(Guid.NewGuid().GetHashCode())
            Dim PICL2y As New Random(Guid.NewGuid().GetHashCode())
            Dim PICL3x As New Random(Guid.NewGuid().GetHashCode())
            Dim PICL3y As New Random(Guid.NewGuid().GetHashCode())
            Dim NP1 As Integer = PICL1x.Next(0, 600)
            Dim NP2 As Integer = PICL1y.Next(0, 600)
            ' CreatePic1 keeps y at 0, so it stays on the top edge, and only its x is random.
            CreatePic1.Location = New Point(NP1, 0)
            Dim NP3 As Integer = PICL1x.Next(0, 600)
            Dim NP4 As Integer = PICL1y.Next(0, 600)
            ' NP2 was drawn alongside CreatePic1's x. It is used as the y here and again for
            ' CreatePic3 and CreatePic4, so these three frames share a row.
            CreatePic2.Location = New Point(NP3, NP2)
            Dim NP5 As Integer = PICL1x.Next(0, 600)
            Dim NP6 As Integer = PICL1y.Next(0, 600)
            CreatePic3.Location = New Point(NP5, NP2)
            Dim NP7 As Integer = PICL1x.Next(0, 600)
            Dim NP8 As Integer = PICL1y.Next(0, 600)
            CreatePic4.Location = New Point(NP7, NP2)
            Dim NP9 As Integer = PICL1x.Next(0, 600)
            Dim NP10 As Integer = PICL1y.Next(0, 600)
            ' Both coordinates come from NP9, so CreatePic5 falls on the diagonal: a draw of 120
            ' puts it at (120, 120).
            CreatePic5.Location = New Point(NP9, NP9)
            Dim NP11 As Integer = PICL1x.Next(0, 600)
            Dim NP12 As Integer = PICL1y.Next(0, 600)
            ' A new row starts here. NP12 is also the y for CreatePic7 and CreatePic8.
            CreatePic6.Location = New Point(NP11, NP12)
            Dim NP13 As Integer = PICL1x.Next(0, 600)
            Dim NP14 As Integer = PICL1y.Next(0, 600)
            CreatePic7.Location = New Point(NP13, NP12)
            Dim NP15 As Integer = PICL1x.Next(0, 600)
            Dim NP16 As Integer = PICL1y.Next(0, 600)
            ' The x here is NP10, which was drawn from PICL1y in the CreatePic5 step.
            CreatePic8.Location = New Point(NP10, NP12)
            Dim NP17 As Integer = PICL1x.Next(0, 600)
            Dim NP18 As Integer = PICL1y.Next(0, 600)
            ' NP18 becomes the shared y for CreatePic9, PLAYLISTCOLOR, CreatePic11 and
            ' CreatePic12.
            CreatePic9.Location = New Point(NP17, NP18)
            Dim NP19 As Integer = PICL1x.Next(0, 600)
            Dim NP20 As Integer = PICL1y.Next(0, 600)
            PLAYLISTCOLOR.Location = New Point(NP19, NP18)
            Dim NP21 As Integer = PICL1x.Next(0, 600)
            Dim NP22 As Integer = PICL1y.Next(0, 600)
            CreatePic11.Location = New Point(NP21, NP18)
            Dim NP23 As Integer = PICL1x.Next(0, 600)
            Dim NP24 As Integer = PICL1y.Next(0, 600)
            CreatePic12.Location = New Point(NP23, NP18)
            Dim NP25 As Integer = PICL1x.Next(0, 600)
            Dim NP26 As Integer = PICL1y.Next(0, 600)
            ' As with CreatePic5, a single value supplies both x and y, so this frame also sits on
            ' the diagonal.
            CreatePic13.Location = New Point(NP25, NP25)
            Dim NP27 As Integer = PICL1x.Next(0, 600)
            Dim NP28 As Integer = PICL1y.Next(0, 600)
            ' NP28 is the y for CreatePic14, CreatePic15 and CreatePic16.
            CreatePic14.Location = New Point(NP27, NP28)
            Dim NP29 As Integer = PICL1x.Next(0, 600)
            Dim NP30 As Integer = PICL1y.Next(0, 600)
            CreatePic15.Location = New Point(NP29, NP28)
            Dim NP31 As Integer = PICL1x.Next(0, 600)
            Dim NP32 As Integer = PICL1y.Next(0, 600)
            ' CreatePic16 takes its x from NP26, the y value drawn in the same step as NP25.
            CreatePic16.Location = New Point(NP26, NP28)
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' One Random supplies sixteen successive draws, one per frame, in the same order as the
    ''' location handler. Each width is 0 to 599, so a frame can end up with width 0. A draw of 350
    ''' for Np2 makes CreatePic1 350 wide. Heights and locations are left unchanged.
    ''' </summary>
    Private Sub RandWidhts_Click(sender As Object, e As EventArgs) Handles RandWidhts.Click
        Try
            Dim Np1 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim Np2 As Integer = Np1.Next(0, 600)
            CreatePic1.Width = Np2
            Dim Np3 As Integer = Np1.Next(0, 600)
            CreatePic2.Width = Np3
            Dim Np4 As Integer = Np1.Next(0, 600)
            CreatePic3.Width = Np4
            Dim Np5 As Integer = Np1.Next(0, 600)
            CreatePic4.Width = Np5
            Dim Np6 As Integer = Np1.Next(0, 600)
            CreatePic5.Width = Np6
            Dim Np7 As Integer = Np1.Next(0, 600)
            CreatePic6.Width = Np7
            Dim Np8 As Integer = Np1.Next(0, 600)
            CreatePic7.Width = Np8
            Dim Np9 As Integer = Np1.Next(0, 600)
            CreatePic8.Width = Np9
            Dim Np10 As Integer = Np1.Next(0, 600)
            CreatePic9.Width = Np10
            Dim Np11 As Integer = Np1.Next(0, 600)
            PLAYLISTCOLOR.Width = Np11
            Dim Np12 As Integer = Np1.Next(0, 600)
            CreatePic11.Width = Np12
            Dim Np13 As Integer = Np1.Next(0, 600)
            CreatePic12.Width = Np13
            Dim Np14 As Integer = Np1.Next(0, 600)
            CreatePic13.Width = Np14
            Dim Np15 As Integer = Np1.Next(0, 600)
            CreatePic14.Width = Np15
            Dim Np16 As Integer = Np1.Next(0, 600)
            CreatePic15.Width = Np16
            Dim Np17 As Integer = Np1.Next(0, 600)
            CreatePic16.Width = Np17

        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the widths handler but sets Height instead of Width. It takes sixteen draws from one
    ''' Random, each 0 to 599, and applies them from CreatePic1 to CreatePic16, with PLAYLISTCOLOR
    ''' tenth. Because widths and locations are untouched, the three buttons change each property
    ''' independently.
    ''' </summary>
    Private Sub RandHeights_Click(sender As Object, e As EventArgs) Handles RandHeights.Click
        Try
            Dim Np1 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim Np2 As Integer = Np1.Next(0, 600)
            CreatePic1.Height = Np2
            Dim Np3 As Integer = Np1.Next(0, 600)
            CreatePic2.Height = Np3
            Dim Np4 As Integer = Np1.Next(0, 600)
            CreatePic3.Height = Np4
            Dim Np5 As Integer = Np1.Next(0, 600)
            CreatePic4.Height = Np5
            Dim Np6 As Integer = Np1.Next(0, 600)
            CreatePic5.Height = Np6
            Dim Np7 As Integer = Np1.Next(0, 600)
            CreatePic6.Height = Np7
            Dim Np8 As Integer = Np1.Next(0, 600)
            CreatePic7.Height = Np8
            Dim Np9 As Integer = Np1.Next(0, 600)
            CreatePic8.Height = Np9
            Dim Np10 As Integer = Np1.Next(0, 600)
            CreatePic9.Height = Np10
            Dim Np11 As Integer = Np1.Next(0, 600)
            PLAYLISTCOLOR.Height = Np11
            Dim Np12 As Integer = Np1.Next(0, 600)
            CreatePic11.Height = Np12
            Dim Np13 As Integer = Np1.Next(0, 600)
            CreatePic12.Height = Np13
            Dim Np14 As Integer = Np1.Next(0, 600)
            CreatePic13.Height = Np14
            Dim Np15 As Integer = Np1.Next(0, 600)
            CreatePic14.Height = Np15
            Dim Np16 As Integer = Np1.Next(0, 600)
            CreatePic15.Height = Np16
            Dim Np17 As Integer = Np1.Next(0, 600)
            CreatePic16.Height = Np17

        Catch ex As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes this window.
    ''' </summary>
    Private Sub FrmCloser_Click(sender As Object, e As EventArgs) Handles FrmCloser.Click
        ' Any exception raised while closing is discarded, so this click never reports an error.
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs when PictureBoxViewing is clicked. It reads a panel number from PicClos and shows the
    ''' matching picpanel on CreatePic1. It only calls Show, so a panel that is already visible
    ''' stays as it is and no other panel is hidden.
    ''' </summary>
    Private Sub PictureBoxCloser_Click(sender As Object, e As EventArgs) Handles PictureBoxViewing.Click
        ' An exception from any Show call ends the handler with no message, and any panel already
        ' shown stays visible.
        Try
            ' PicClos.Text is turned into a number for each comparison, so Option Compare Text has
            ' no effect here. Text that is not a number gets the same prompt as an out-of-range
            ' number.
            If Not IsNumeric(PicClos.Text) OrElse (PicClos.Text < 1 Or PicClos.Text >= 51) Then
                ' The prompt gives the same instruction in English and Spanish in one box,
                ' separated by vbCr.
                MsgBox("Enter Picture in Picture Number from: 1 - 50" + vbCr + "Entre el número del Cuadro de Fotografía en Fotografía desde el: 1 - 50", MsgBoxStyle.Information)
            Else
                ' Each test is checked on its own rather than as an ElseIf chain, so all fifty
                ' comparisons run every time. The text is compared as a number, so 7, 07 and 7.0
                ' all match only the seventh test and show picpanel7. A fractional entry such as
                ' 7.5 passes the range check above but equals none of these values, so nothing is
                ' shown and no message appears.
                If PicClos.Text = 1 Then
                    CreatePic1.picpanel1.Show()
                End If
                If PicClos.Text = 2 Then
                    CreatePic1.picpanel2.Show()
                End If
                If PicClos.Text = 3 Then
                    CreatePic1.picpanel3.Show()
                End If
                If PicClos.Text = 4 Then
                    CreatePic1.picpanel4.Show()
                End If
                If PicClos.Text = 5 Then
                    CreatePic1.picpanel5.Show()
                End If
                If PicClos.Text = 6 Then
                    CreatePic1.picpanel6.Show()
                End If
                If PicClos.Text = 7 Then
                    CreatePic1.picpanel7.Show()
                End If
                If PicClos.Text = 8 Then
                    CreatePic1.picpanel8.Show()
                End If
                If PicClos.Text = 9 Then
                    CreatePic1.picpanel9.Show()
                End If
                If PicClos.Text = 10 Then
                    CreatePic1.picpanel10.Show()
                End If
                If PicClos.Text = 11 Then
                    CreatePic1.picpanel11.Show()
                End If

                ' The tests follow the numbers in order, so entry n always maps to picpanel n on
                ' CreatePic1.
                If PicClos.Text = 12 Then
                    CreatePic1.picpanel12.Show()
                End If
                If PicClos.Text = 13 Then
                    CreatePic1.picpanel13.Show()
                End If
                If PicClos.Text = 14 Then
                    CreatePic1.picpanel14.Show()
                End If
                If PicClos.Text = 15 Then
                    CreatePic1.picpanel15.Show()
                End If
                If PicClos.Text = 16 Then
                    CreatePic1.picpanel16.Show()
                End If
                If PicClos.Text = 17 Then
                    CreatePic1.picpanel17.Show()
                End If
                If PicClos.Text = 18 Then
                    CreatePic1.picpanel18.Show()
                End If
                If PicClos.Text = 19 Then
                    CreatePic1.picpanel19.Show()
                End If
                If PicClos.Text = 20 Then
                    CreatePic1.picpanel20.Show()
                End If
                If PicClos.Text = 21 Then
                    CreatePic1.picpanel21.Show()
                End If
                If PicClos.Text = 22 Then
                    CreatePic1.picpanel22.Show()
                End If
                If PicClos.Text = 23 Then
                    CreatePic1.picpanel23.Show()
                End If
                If PicClos.Text = 24 Then
                    CreatePic1.picpanel24.Show()
                End If
                If PicClos.Text = 25 Then
                    CreatePic1.picpanel25.Show()
                End If
                If PicClos.Text = 26 Then
                    CreatePic1.picpanel26.Show()
                End If

                If PicClos.Text = 27 Then
                    CreatePic1.picpanel27.Show()
                End If
                If PicClos.Text = 28 Then
                    CreatePic1.picpanel28.Show()
                End If
                If PicClos.Text = 29 Then
                    CreatePic1.picpanel29.Show()
                End If
                If PicClos.Text = 30 Then
                    CreatePic1.picpanel30.Show()
                End If
                If PicClos.Text = 31 Then
                    CreatePic1.picpanel31.Show()
                End If
                If PicClos.Text = 32 Then
                    CreatePic1.picpanel32.Show()
                End If
                If PicClos.Text = 33 Then
                    CreatePic1.picpanel33.Show()
                End If
                If PicClos.Text = 34 Then
                    CreatePic1.picpanel34.Show()
                End If
                If PicClos.Text = 35 Then
                    CreatePic1.picpanel35.Show()
                End If
                If PicClos.Text = 36 Then
                    CreatePic1.picpanel36.Show()
                End If

                If PicClos.Text = 37 Then
                    CreatePic1.picpanel37.Show()
                End If
                If PicClos.Text = 38 Then
                    CreatePic1.picpanel38.Show()
                End If
                If PicClos.Text = 39 Then
                    CreatePic1.picpanel39.Show()
                End If
                If PicClos.Text = 40 Then
                    CreatePic1.picpanel40.Show()
                End If
                If PicClos.Text = 41 Then
                    CreatePic1.picpanel41.Show()
                End If
                If PicClos.Text = 42 Then
                    CreatePic1.picpanel42.Show()
                End If
                If PicClos.Text = 43 Then
                    CreatePic1.picpanel43.Show()
                End If
                If PicClos.Text = 44 Then
                    CreatePic1.picpanel44.Show()
                End If
                If PicClos.Text = 45 Then
                    CreatePic1.picpanel45.Show()
                End If
                If PicClos.Text = 46 Then
                    CreatePic1.picpanel46.Show()
                End If

                If PicClos.Text = 47 Then
                    CreatePic1.picpanel47.Show()
                End If
                If PicClos.Text = 48 Then
                    CreatePic1.picpanel48.Show()
                End If
                If PicClos.Text = 49 Then
                    CreatePic1.picpanel49.Show()
                End If
                ' 50 is the highest whole number the range check accepts, so this is the last
                ' panel the handler can show.
                If PicClos.Text = 50 Then
                    CreatePic1.picpanel50.Show()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
