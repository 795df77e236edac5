' Gives sixteen windows one shared, randomly chosen border style across Panel1 to Panel4 of each.
' A single method draws a number from 1 to 3, maps it to BorderStyle None, FixedSingle or Fixed3D,
' and writes that value to the 64 panels in a fixed order, window by window. The windows are
' reached by name rather than passed in, so they must be reachable whenever the method runs. No
' state is kept between calls, nothing is returned, and any exception ends the pass early with the
' panels up to that point changed. Option Compare Text affects only string comparisons, and the
' method compares no strings; Option Strict Off permits late binding on any window reference typed
' as Object.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one of three border styles at random and applies it to Panel1 through Panel4 of
    ''' CreatePic1 to CreatePic9, PLAYLISTCOLOR and CreatePic11 to CreatePic16. All sixteen windows
    ''' get the same style in one call. Any exception is swallowed, so callers never see a failure.
    ''' When a failure happens, the panels already set keep the new style and the rest keep their
    ''' old one.
    ''' </summary>
    Sub framechange()
        ' The outer Try ends in a bare Catch, which absorbs every exception, including those from
        ' the branch that has no Try of its own. Nothing follows End If, so a failure caught by an
        ' inner Catch and one caught here leave the same result. Code added after End If would
        ' still run after a failure in branches 2 and 3, but not after a failure in branch 1.
        Try
            ' buttonnumber starts at 0 and is overwritten by the draw before the If chain reads
            ' it. The Guid hash used as the seed can be negative, and the Random constructor then
            ' uses its absolute value, so any hash works as a seed. The draw does not depend on
            ' the current style, so about one call in three picks the style already shown and
            ' changes nothing visible.
            Dim buttonnumber As Integer
            ' Each call seeds a new Random from a Guid, so calls close together draw independently.
            Dim randomnumber As New Random(Guid.NewGuid().GetHashCode())

            ' The upper bound of Next is exclusive, so Next(1, 4) returns 1, 2 or 3, each about a
            ' third of the time. Widening the bound to 5 would add a value that no branch handles,
            ' and that call would leave every border unchanged.
            buttonnumber = randomnumber.Next(1, 4)

            ' 1 means no border. This branch has no inner Try. An exception on any window skips
            ' the remaining assignments, and the outer Catch absorbs it.
            If buttonnumber = 1 Then
                ' Changing BorderStyle changes the border thickness drawn inside each panel, so
                ' the panel's client area shrinks or grows. Anything docked or anchored inside the
                ' panel is laid out again.
                CreatePic1.Panel1.BorderStyle = BorderStyle.None
                ' Each window's four panels are set together before the next window is touched. A
                ' failure partway through one window, for example on its Panel3, leaves that
                ' window with Panel1 and Panel2 in the new style and Panel3 and Panel4 in the old
                ' one.
                CreatePic1.Panel2.BorderStyle = BorderStyle.None
                CreatePic1.Panel3.BorderStyle = BorderStyle.None
                CreatePic1.Panel4.BorderStyle = BorderStyle.None

                ' The 16 windows give 64 assignments per branch. For example, if CreatePic2 is
                ' Nothing, reading its Panel1 throws a NullReferenceException here. The four
                ' CreatePic1 panels already have no border, and the other 60 panels keep their
                ' previous style.
                CreatePic2.Panel1.BorderStyle = BorderStyle.None
                CreatePic2.Panel2.BorderStyle = BorderStyle.None
                CreatePic2.Panel3.BorderStyle = BorderStyle.None
                CreatePic2.Panel4.BorderStyle = BorderStyle.None

                CreatePic3.Panel1.BorderStyle = BorderStyle.None
                CreatePic3.Panel2.BorderStyle = BorderStyle.None
                CreatePic3.Panel3.BorderStyle = BorderStyle.None
                CreatePic3.Panel4.BorderStyle = BorderStyle.None

                ' A panel that already has the chosen style gets the same value again. Panel
                ' updates its window styles only when the value differs, so repeating the current
                ' style does little work.
                CreatePic4.Panel1.BorderStyle = BorderStyle.None
                CreatePic4.Panel2.BorderStyle = BorderStyle.None
                CreatePic4.Panel3.BorderStyle = BorderStyle.None
                CreatePic4.Panel4.BorderStyle = BorderStyle.None

                CreatePic5.Panel1.BorderStyle = BorderStyle.None
                CreatePic5.Panel2.BorderStyle = BorderStyle.None
                CreatePic5.Panel3.BorderStyle = BorderStyle.None
                CreatePic5.Panel4.BorderStyle = BorderStyle.None

                CreatePic6.Panel1.BorderStyle = BorderStyle.None
                CreatePic6.Panel2.BorderStyle = BorderStyle.None
                CreatePic6.Panel3.BorderStyle = BorderStyle.None
                CreatePic6.Panel4.BorderStyle = BorderStyle.None

                CreatePic7.Panel1.BorderStyle = BorderStyle.None
                CreatePic7.Panel2.BorderStyle = BorderStyle.None
                CreatePic7.Panel3.BorderStyle = BorderStyle.None
                CreatePic7.Panel4.BorderStyle = BorderStyle.None

                CreatePic8.Panel1.BorderStyle = BorderStyle.None
                CreatePic8.Panel2.BorderStyle = BorderStyle.None
                CreatePic8.Panel3.BorderStyle = BorderStyle.None
                CreatePic8.Panel4.BorderStyle = BorderStyle.None

                CreatePic9.Panel1.BorderStyle = BorderStyle.None
                CreatePic9.Panel2.BorderStyle = BorderStyle.None
                CreatePic9.Panel3.BorderStyle = BorderStyle.None
                CreatePic9.Panel4.BorderStyle = BorderStyle.None

                ' PLAYLISTCOLOR takes the tenth place between CreatePic9 and CreatePic11. It uses
                ' the same Panel1 to Panel4 names, so all three branches must keep listing it
                ' alongside the picture windows.
                PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.None
                ' The position of PLAYLISTCOLOR in the order matters only when something fails. An
                ' exception on CreatePic9 leaves it untouched, while an exception on CreatePic11
                ' comes after it has already changed.
                PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.None
                PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.None
                PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.None

                ' If a window reference is typed as Object, Option Strict Off lets a member access
                ' such as Panel1 compile and bind at run time. A window without that member then
                ' fails here with a MissingMemberException that the outer Catch absorbs, instead
                ' of failing at compile time.
                CreatePic11.Panel1.BorderStyle = BorderStyle.None
                CreatePic11.Panel2.BorderStyle = BorderStyle.None
                CreatePic11.Panel3.BorderStyle = BorderStyle.None
                CreatePic11.Panel4.BorderStyle = BorderStyle.None

                CreatePic12.Panel1.BorderStyle = BorderStyle.None
                CreatePic12.Panel2.BorderStyle = BorderStyle.None
                CreatePic12.Panel3.BorderStyle = BorderStyle.None
                CreatePic12.Panel4.BorderStyle = BorderStyle.None

                CreatePic13.Panel1.BorderStyle = BorderStyle.None
                CreatePic13.Panel2.BorderStyle = BorderStyle.None
                CreatePic13.Panel3.BorderStyle = BorderStyle.None
                CreatePic13.Panel4.BorderStyle = BorderStyle.None

                CreatePic14.Panel1.BorderStyle = BorderStyle.None
                CreatePic14.Panel2.BorderStyle = BorderStyle.None
                CreatePic14.Panel3.BorderStyle = BorderStyle.None
                CreatePic14.Panel4.BorderStyle = BorderStyle.None

                CreatePic15.Panel1.BorderStyle = BorderStyle.None
                CreatePic15.Panel2.BorderStyle = BorderStyle.None
                CreatePic15.Panel3.BorderStyle = BorderStyle.None
                CreatePic15.Panel4.BorderStyle = BorderStyle.None

                CreatePic16.Panel1.BorderStyle = BorderStyle.None
                CreatePic16.Panel2.BorderStyle = BorderStyle.None
                CreatePic16.Panel3.BorderStyle = BorderStyle.None
                ' This is the 64th assignment. Once it completes, control skips both ElseIf
                ' branches and the outer Catch, and every panel in the list has no border.
                CreatePic16.Panel4.BorderStyle = BorderStyle.None

            ElseIf buttonnumber = 2 Then
                ' 2 means a flat single-line border. The inner Try stops at the first failing
                ' assignment. Windows before it keep FixedSingle, and windows after it keep
                ' whatever style they had, which can leave a mix of styles on screen.
                Try
                    ' Unlike branch 1, an exception here is handled by this inner Catch, so the
                    ' outer Catch is never reached. The caught ex is never read, so the failure
                    ' leaves no trace apart from the mixed borders.
                    CreatePic1.Panel1.BorderStyle = BorderStyle.FixedSingle
                    ' If framechange runs on a thread other than the one that created these
                    ' windows, WinForms can raise an InvalidOperationException on the first
                    ' assignment that touches a window handle. That exception is absorbed like any
                    ' other, and the borders can stay exactly as they were.
                    CreatePic1.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic2.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic3.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic4.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic5.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic6.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic7.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic8.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic9.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel4.BorderStyle = BorderStyle.FixedSingle

                    ' PLAYLISTCOLOR takes assignments 37 to 40 here, after the 36 panels of
                    ' CreatePic1 to CreatePic9. A failure on its Panel1 leaves those 36 panels
                    ' with FixedSingle and the remaining 28 unchanged.
                    PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic11.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic12.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic13.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic14.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic15.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel4.BorderStyle = BorderStyle.FixedSingle

                    CreatePic16.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel3.BorderStyle = BorderStyle.FixedSingle
                    ' Reaching the end of this list means all 64 panels now have FixedSingle. The
                    ' inner Catch is skipped, and control falls through End If to the end of the
                    ' method.
                    CreatePic16.Panel4.BorderStyle = BorderStyle.FixedSingle

                Catch ex As Exception
                End Try
            ElseIf buttonnumber = 3 Then
                ' 3 means a sunken 3D border. The inner Try stops at the first failure in the same
                ' way as the single-line branch. Panels already set stay Fixed3D, and later panels
                ' are left unchanged.
                Try
                    ' All three lists visit the windows and panels in the same order, so a failure
                    ' at the same panel leaves the same set of panels changed whatever style was
                    ' drawn. Keeping the three lists aligned keeps that pattern predictable, and
                    ' reordering only one list would make partial results differ by style.
                    CreatePic1.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic1.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic1.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic1.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic2.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic2.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic2.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic2.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic3.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic3.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic3.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic3.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic4.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic4.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic4.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic4.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic5.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic5.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic5.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic5.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic6.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic6.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic6.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic6.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic7.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic7.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic7.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic7.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic8.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic8.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic8.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic8.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic9.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic9.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic9.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic9.Panel4.BorderStyle = BorderStyle.Fixed3D

                    ' For example, if PLAYLISTCOLOR.Panel1 throws here, the 36 panels of
                    ' CreatePic1 to CreatePic9 already show Fixed3D. The 28 panels from here to
                    ' CreatePic16.Panel4 keep whatever style an earlier call gave them.
                    PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.Fixed3D
                    PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.Fixed3D
                    PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.Fixed3D
                    PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic11.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic11.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic11.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic11.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic12.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic12.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic12.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic12.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic13.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic13.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic13.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic13.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic14.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic14.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic14.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic14.Panel4.BorderStyle = BorderStyle.Fixed3D

                    CreatePic15.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic15.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic15.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic15.Panel4.BorderStyle = BorderStyle.Fixed3D

                    ' CreatePic16 comes last in every branch, so its panels are the first to be
                    ' left unchanged when anything earlier fails, and the last to receive the new
                    ' style.
                    CreatePic16.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic16.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic16.Panel3.BorderStyle = BorderStyle.Fixed3D
                    ' This is the 64th and final assignment. Once it completes, every listed panel
                    ' has Fixed3D, the inner Catch is skipped, and the method returns normally.
                    CreatePic16.Panel4.BorderStyle = BorderStyle.Fixed3D
                Catch ex As Exception
                End Try
            End If

        Catch
        End Try
    End Sub


End Class
