' Switches the border style and window state of a group of collage picture and text windows, plus
' three helper windows, in one click. Each of the four handlers assigns one fixed value to one
' property on every window it names; they share no state and need no call order. The numbered
' picture and text windows sit in a single Try block, so a failure on any of them stops the rest
' of that group. CollagesSaved, CollagesSavedTexts and PictureFrameSizer each have their own Try,
' so they are still changed after an earlier failure. Every exception is caught and discarded, so
' the user never sees an error from these handlers.
Imports AxWMPLib
Imports System.Drawing.Drawing2D
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Runtime.InteropServices.Marshal
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the collage windows a Sizable border, bringing back the title bar and resize edges so
    ''' the user can move and resize each window by hand.
    ''' </summary>
    Private Sub YouCreateBordOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouCreateBordOn.Click
        Try
            ' The assignments run in order and stop at the first one that throws. For example, if
            ' CreatePic14 throws, CreatePic13 down to CreatePic1 and every CreateText window keep
            ' their old border.
            Try
                ' This handler covers picture windows 16 down to 1 and text windows 16 down to 1.
                ' The off, normal and minimize handlers below touch only windows 8 down to 1.
                CreatePic16.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic15.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic14.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic13.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic12.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic11.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable

                ' PLAYLISTCOLOR takes the slot between CreatePic11 and CreatePic9 in this
                ' sequence; no CreatePic10 is set here.
                PLAYLISTCOLOR.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic9.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic8.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic7.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic6.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic5.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic4.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic3.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic2.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreatePic1.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable

                ' The text windows follow the picture windows in the same Try, so any earlier
                ' failure leaves all of them unchanged.
                CreateText16.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText15.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText14.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText13.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText12.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText11.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText10.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText9.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText8.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText7.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText6.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText5.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText4.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText3.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText2.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                CreateText1.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Catch ex As Exception

            End Try
            ' Each helper window has its own Try so that a failure in the numbered group, or in
            ' one helper, does not stop the other helpers from being changed.
            Try
                CollagesSaved.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Catch ex As Exception

            End Try
            Try
                CollagesSavedTexts.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Catch ex As Exception

            End Try
            Try
                PictureFrameSizer.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the border and title bar with FormBorderStyle.None, leaving the user no caption to
    ''' drag and no edge to resize. Only the windows listed here change; CreatePic9 to 16,
    ''' CreateText9 to 16 and PLAYLISTCOLOR keep whatever border they had.
    ''' </summary>
    Private Sub YouCreateBordOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouCreateBordOff.Click
        Try
            ' As in the border-on handler, one exception here skips every later assignment in this
            ' block, but the helper windows below are still processed.
            Try
                CreatePic8.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic7.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic6.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic5.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic4.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic3.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic2.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreatePic1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText8.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText7.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText6.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText5.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText4.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText3.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText2.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                CreateText1.FormBorderStyle = Windows.Forms.FormBorderStyle.None


            Catch ex As Exception

            End Try
            ' Set in a separate Try so this helper loses its border even if a numbered window
            ' above threw.
            Try
                CollagesSaved.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Catch ex As Exception

            End Try
            Try
                CollagesSavedTexts.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Catch ex As Exception

            End Try


            ' Set last and in its own Try, so it is changed whatever happened to the windows
            ' before it.
            Try
                PictureFrameSizer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Sets every listed window to FormWindowState.Normal, so a window that is minimized or
    ''' maximized goes back to its restored size and position. It never sets Maximized.
    ''' </summary>
    Private Sub YouCreateMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouCreateMax.Click
        Try
            ' Only picture and text windows 1 to 8 are restored here; higher-numbered windows keep
            ' their current state.
            Try
                CreatePic8.WindowState = FormWindowState.Normal
                CreatePic7.WindowState = FormWindowState.Normal
                CreatePic6.WindowState = FormWindowState.Normal
                CreatePic5.WindowState = FormWindowState.Normal
                CreatePic4.WindowState = FormWindowState.Normal
                CreatePic3.WindowState = FormWindowState.Normal
                CreatePic2.WindowState = FormWindowState.Normal
                CreatePic1.WindowState = FormWindowState.Normal
                CreateText8.WindowState = FormWindowState.Normal
                CreateText7.WindowState = FormWindowState.Normal
                CreateText6.WindowState = FormWindowState.Normal
                CreateText5.WindowState = FormWindowState.Normal
                CreateText4.WindowState = FormWindowState.Normal
                CreateText3.WindowState = FormWindowState.Normal
                CreateText2.WindowState = FormWindowState.Normal
                CreateText1.WindowState = FormWindowState.Normal
            Catch ex As Exception

            End Try
            ' The helper windows are restored one by one in separate Try blocks, so each is
            ' restored independently of the numbered group.
            Try
                CollagesSaved.WindowState = FormWindowState.Normal
            Catch ex As Exception

            End Try
            Try
                CollagesSavedTexts.WindowState = FormWindowState.Normal
            Catch ex As Exception

            End Try

            Try
                PictureFrameSizer.WindowState = FormWindowState.Normal
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Minimizes the same set of windows that the normal-state handler restores, so pressing one
    ''' after the other toggles that group between minimized and restored.
    ''' </summary>
    Private Sub YouCreateMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouCreateMin.Click
        Try
            ' A failure part way through leaves the later windows in this list visible while the
            ' earlier ones are already minimized.
            Try
                CreatePic8.WindowState = FormWindowState.Minimized
                CreatePic7.WindowState = FormWindowState.Minimized
                CreatePic6.WindowState = FormWindowState.Minimized
                CreatePic5.WindowState = FormWindowState.Minimized
                CreatePic4.WindowState = FormWindowState.Minimized
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic2.WindowState = FormWindowState.Minimized
                CreatePic1.WindowState = FormWindowState.Minimized
                CreateText8.WindowState = FormWindowState.Minimized
                CreateText7.WindowState = FormWindowState.Minimized
                CreateText6.WindowState = FormWindowState.Minimized
                CreateText5.WindowState = FormWindowState.Minimized
                CreateText4.WindowState = FormWindowState.Minimized
                CreateText3.WindowState = FormWindowState.Minimized
                CreateText2.WindowState = FormWindowState.Minimized
                CreateText1.WindowState = FormWindowState.Minimized
            Catch ex As Exception

            End Try
            Try
                CollagesSaved.WindowState = FormWindowState.Minimized
            Catch ex As Exception

            End Try
            Try
                CollagesSavedTexts.WindowState = FormWindowState.Minimized
            Catch ex As Exception

            End Try
            ' Minimized last in its own Try, so the sizer is hidden even when an earlier window
            ' could not be minimized.
            Try
                PictureFrameSizer.WindowState = FormWindowState.Minimized
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

End Class
