' Shows or hides a fixed set of fifteen text windows, CreateText1 through CreateText15, together
' whenever the ViewAllTxts check box on this form changes. Both branches visit the windows in the
' same order, first setting visibility and then forcing each window state back to Normal. The
' result therefore depends only on the box's state at that moment, not on how often it was
' toggled.
Option Compare Text
Option Explicit On

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every CheckedChanged, including changes made in code, so setting ViewAllTxts.Checked
    ''' programmatically also shows or hides all fifteen windows.
    ''' </summary>
    Private Sub ViewAllTxts_CheckedChanged(sender As Object, e As EventArgs) Handles ViewAllTxts.CheckedChanged
        ' An exception thrown while touching a window is caught and discarded with nothing logged,
        ' so windows after the one that threw keep their previous Visible and WindowState values
        ' while the check box keeps its new state.
        Try

            ' Only a fully Checked box counts as on; an Indeterminate state, if the box is
            ' three-state, falls to the Else branch and hides the windows.
            If ViewAllTxts.CheckState = CheckState.Checked Then
                CreateText1.Visible = True
                CreateText2.Visible = True
                CreateText3.Visible = True
                CreateText4.Visible = True
                CreateText5.Visible = True
                CreateText6.Visible = True
                CreateText7.Visible = True
                CreateText8.Visible = True
                CreateText9.Visible = True
                CreateText10.Visible = True
                CreateText11.Visible = True
                CreateText12.Visible = True
                CreateText13.Visible = True
                CreateText14.Visible = True
                CreateText15.Visible = True
                ' Visibility is set before the state reset, so a window that was hidden while
                ' minimised or maximised comes back restored at normal size.
                CreateText1.WindowState = FormWindowState.Normal
                CreateText2.WindowState = FormWindowState.Normal
                CreateText3.WindowState = FormWindowState.Normal
                CreateText4.WindowState = FormWindowState.Normal
                CreateText5.WindowState = FormWindowState.Normal
                CreateText6.WindowState = FormWindowState.Normal
                CreateText7.WindowState = FormWindowState.Normal
                CreateText8.WindowState = FormWindowState.Normal
                CreateText9.WindowState = FormWindowState.Normal
                CreateText10.WindowState = FormWindowState.Normal
                CreateText11.WindowState = FormWindowState.Normal
                CreateText12.WindowState = FormWindowState.Normal
                CreateText13.WindowState = FormWindowState.Normal
                CreateText14.WindowState = FormWindowState.Normal
                CreateText15.WindowState = FormWindowState.Normal
            Else
                ' The hide branch repeats the same Normal reset as the show branch, so each window
                ' keeps that state while hidden and the next show finds it already normal.
                CreateText1.Visible = False
                CreateText2.Visible = False
                CreateText3.Visible = False
                CreateText4.Visible = False
                CreateText5.Visible = False
                CreateText6.Visible = False
                CreateText7.Visible = False
                CreateText8.Visible = False
                CreateText9.Visible = False
                CreateText10.Visible = False
                CreateText11.Visible = False
                CreateText12.Visible = False
                CreateText13.Visible = False
                CreateText14.Visible = False
                CreateText15.Visible = False

                ' hide the windows but make sure all RND windowstates are not maximised
                CreateText1.WindowState = FormWindowState.Normal
                CreateText2.WindowState = FormWindowState.Normal
                CreateText3.WindowState = FormWindowState.Normal
                CreateText4.WindowState = FormWindowState.Normal
                CreateText5.WindowState = FormWindowState.Normal
                CreateText6.WindowState = FormWindowState.Normal
                CreateText7.WindowState = FormWindowState.Normal
                CreateText8.WindowState = FormWindowState.Normal
                CreateText9.WindowState = FormWindowState.Normal
                CreateText10.WindowState = FormWindowState.Normal
                CreateText11.WindowState = FormWindowState.Normal
                CreateText12.WindowState = FormWindowState.Normal
                CreateText13.WindowState = FormWindowState.Normal
                CreateText14.WindowState = FormWindowState.Normal
                CreateText15.WindowState = FormWindowState.Normal
            End If


        Catch ex As Exception
        End Try
    End Sub
End Class
