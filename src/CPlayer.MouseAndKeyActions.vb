Imports Microsoft.VisualBasic.DateAndTime
Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Point
Imports System.Windows.Forms
Imports AxWMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only while mouse2Clicks2 is ticked. It moves the cursor to mousePosX/mousePosY, then
    ''' calls GenRigthDown, then optionally re-arms Timer109. Any failure, such as an empty or
    ''' non-numeric position box, is swallowed and nothing after it runs.
    ''' </summary>
    Public Sub mousefunctions()

        Try
            If mouse2Clicks2.CheckState = Windows.Forms.CheckState.Checked Then
                Dim xMove1 As Integer
                Dim yMove1 As Integer
                ' CInt accepts decimal text and rounds half to even, so "12.5" becomes 12 and
                ' "13.5" becomes 14. Empty or non-numeric text throws, which skips the move and
                ' GenRigthDown.
                xMove1 = CInt(mousePosX.Text)
                yMove1 = CInt(mousePosY.Text)
                ' The form's cursor is rebuilt from the current cursor handle before the shared
                ' screen position is set.
                Cursor = New Cursor(Cursor.Current.Handle)
                Dim xyMove1 As Point = New Point(xMove1, yMove1)
                Cursor.Position = xyMove1
                ' The cursor is moved first so that GenRigthDown runs with it already at the
                ' entered screen point.
                GenRigthDown()

                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then
                    ' The timer is enabled 10000 ms (10 s) later by a one-shot timer, so the
                    ' form keeps repainting and responding during the wait.
                    EnableTimerAfter(Timer109, 10000)
                End If

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Moves the cursor to step 1's position boxes, the same ones that mouseMultiprogActions uses
    ''' for code 1.
    ''' </summary>
    Public Sub mouseLocFuntion1()

        Try
            Dim xMove1 As Integer
            Dim yMove1 As Integer
            xMove1 = CInt(mousePosXMult1.Text)
            yMove1 = CInt(mousePosYMult1.Text)
            Cursor = New Cursor(Cursor.Current.Handle)
            Dim xyMove1 As Point = New Point(xMove1, yMove1)
            Cursor.Position = xyMove1
        Catch
        End Try

    End Sub
    Public Sub deletKey()

        Try


            ' SendKeys.Send queues the keys to whichever window has focus and returns at once. It
            ' needs a running message loop on this thread.
            SendKeys.Send("{DELETE}")
        Catch
        End Try
    End Sub
    Public Sub tabbkey()

        Try
            SendKeys.Send("{TAB}")
        Catch
        End Try
    End Sub
    Public Sub entrKey()

        Try
            SendKeys.Send("{ENTER}")
        Catch
        End Try
    End Sub
    Public Sub cntrlCKey()

        Try
            ' In SendKeys syntax ^ is Ctrl, so this sends Ctrl+C. The parentheses apply the
            ' modifier to the enclosed key.
            SendKeys.Send("^(c)")
        Catch
        End Try
    End Sub
    Public Sub psteKey()

        Try
            SendKeys.Send("^(v)")
        Catch
        End Try
    End Sub
    Public Sub tabKey()

        Try
            SendKeys.Send("{TAB}")
        Catch
        End Try
    End Sub
    Public Sub endKey()

        Try
            ' The + prefix holds Shift, so Shift+End selects from the caret to the end of the line
            ' in most text controls.
            SendKeys.Send("+{END}")
        Catch
        End Try
    End Sub
    Public Sub PrntScrKey()

        Try
            ' The % prefix holds Alt, so Alt+PrintScreen captures the active window. SendWait,
            ' unlike the other keys here, returns only after the keys are processed.
            SendKeys.SendWait("%{PRTSC}")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs the single action once. It clears its own tick first, so each tick of mseSingleProChk
    ''' gives exactly one run. Codes 0 to 13 in mouseSingActnOpt1 pick the action. Any other number
    ''' does nothing.
    ''' </summary>
    Public Sub mouseSingleprogActions()

        Try
            If mseSingleProChk.CheckState = Windows.Forms.CheckState.Checked Then
                ' The tick is cleared before the action runs, so it stays cleared even if the
                ' action throws. This means a failed action is never repeated on the next call.
                mseSingleProChk.CheckState = Windows.Forms.CheckState.Unchecked
                ' Comparing Text with a Double converts the text to Double, which needs Option
                ' Strict Off. "1", "1.0" and " 1 " all match code 1. Empty or non-numeric text
                ' throws into the outer Catch, so no action runs.
                If mouseSingActnOpt1.Text = 0.0 Then
                    deletKey()

                ElseIf mouseSingActnOpt1.Text = 1.0 Then

                    ' This inner Try keeps a bad coordinate from reaching the outer handler. Only
                    ' the move is abandoned.
                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        xMove1 = CInt(mouseSinglePosX.Text)
                        yMove1 = CInt(mouseSinglePosY.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseSingActnOpt1.Text = 2.0 Then
                    entrKey()

                ElseIf mouseSingActnOpt1.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseSingActnOpt1.Text = 4.0 Then
                    endKey()

                ElseIf mouseSingActnOpt1.Text = 5.0 Then
                    tabKey()

                ElseIf mouseSingActnOpt1.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseSingActnOpt1.Text = 7.0 Then
                    psteKey()

                ElseIf mouseSingActnOpt1.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseSingActnOpt1.Text = 9.0 Then
                    ' Codes 9 to 13 are waits of 3, 5, 10, 12 and 15 seconds. They sleep on the UI
                    ' thread, so the form is frozen for that long.
                    Threading.Thread.Sleep(3000)

                ElseIf mouseSingActnOpt1.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseSingActnOpt1.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseSingActnOpt1.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseSingActnOpt1.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 1 of the six numbered steps. It fires once when mseMultiProChk1 is ticked and reads its
    ''' code from mouseActionOpt1. It uses the same 0 to 13 table as the single action, so a change
    ''' to the table must be made in all seven methods.
    ''' </summary>
    Public Sub mouseMultiprogActions()

        Try
            If mseMultiProChk1.CheckState = Windows.Forms.CheckState.Checked Then
                ' Clearing the tick first makes the step one-shot, so repeated calls do nothing
                ' until the box is ticked again.
                mseMultiProChk1.CheckState = Windows.Forms.CheckState.Unchecked
                If mouseActionOpt1.Text = 0.0 Then
                    deletKey()

                ElseIf mouseActionOpt1.Text = 1.0 Then

                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        ' Positions are screen coordinates taken from step 1's own boxes. Rounding
                        ' and empty-text handling follow CInt, as in mousefunctions.
                        xMove1 = CInt(mousePosXMult1.Text)
                        yMove1 = CInt(mousePosYMult1.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseActionOpt1.Text = 2.0 Then
                    entrKey()

                ElseIf mouseActionOpt1.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseActionOpt1.Text = 4.0 Then
                    endKey()

                ElseIf mouseActionOpt1.Text = 5.0 Then
                    tabKey()

                ElseIf mouseActionOpt1.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseActionOpt1.Text = 7.0 Then
                    psteKey()

                ElseIf mouseActionOpt1.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseActionOpt1.Text = 9.0 Then
                    Threading.Thread.Sleep(3000)

                ElseIf mouseActionOpt1.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseActionOpt1.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseActionOpt1.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseActionOpt1.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 2. It uses the same code table with mseMultiProChk2, mouseActionOpt2 and the Mult2
    ''' position boxes.
    ''' </summary>
    Public Sub mouseMultiprogActions2()

        Try
            If mseMultiProChk2.CheckState = Windows.Forms.CheckState.Checked Then
                mseMultiProChk2.CheckState = Windows.Forms.CheckState.Unchecked
                ' Text-to-Double comparison: empty or non-numeric text in mouseActionOpt2 throws
                ' and is swallowed, so no action runs.
                If mouseActionOpt2.Text = 0.0 Then
                    deletKey()

                ElseIf mouseActionOpt2.Text = 1.0 Then

                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        xMove1 = CInt(mousePosXMult2.Text)
                        yMove1 = CInt(mousePosYMult2.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseActionOpt2.Text = 2.0 Then
                    entrKey()

                ElseIf mouseActionOpt2.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseActionOpt2.Text = 4.0 Then
                    endKey()

                ElseIf mouseActionOpt2.Text = 5.0 Then
                    tabKey()

                ElseIf mouseActionOpt2.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseActionOpt2.Text = 7.0 Then
                    psteKey()

                ElseIf mouseActionOpt2.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseActionOpt2.Text = 9.0 Then
                    Threading.Thread.Sleep(3000)

                ElseIf mouseActionOpt2.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseActionOpt2.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseActionOpt2.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseActionOpt2.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 3. It uses the same code table with mseMultiProChk3, mouseActionOpt3 and the Mult3
    ''' position boxes.
    ''' </summary>
    Public Sub mouseMultiprogActions3()

        Try
            If mseMultiProChk3.CheckState = Windows.Forms.CheckState.Checked Then
                ' The tick is cleared before acting, so a failing action still leaves the step
                ' cleared.
                mseMultiProChk3.CheckState = Windows.Forms.CheckState.Unchecked
                If mouseActionOpt3.Text = 0.0 Then
                    deletKey()

                ElseIf mouseActionOpt3.Text = 1.0 Then

                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        xMove1 = CInt(mousePosXMult3.Text)
                        yMove1 = CInt(mousePosYMult3.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseActionOpt3.Text = 2.0 Then
                    entrKey()

                ElseIf mouseActionOpt3.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseActionOpt3.Text = 4.0 Then
                    endKey()

                ElseIf mouseActionOpt3.Text = 5.0 Then
                    tabKey()

                ElseIf mouseActionOpt3.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseActionOpt3.Text = 7.0 Then
                    psteKey()

                ElseIf mouseActionOpt3.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseActionOpt3.Text = 9.0 Then
                    Threading.Thread.Sleep(3000)

                ElseIf mouseActionOpt3.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseActionOpt3.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseActionOpt3.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseActionOpt3.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 4. It uses the same code table with mseMultiProChk4, mouseActionOpt4 and the Mult4
    ''' position boxes.
    ''' </summary>
    Public Sub mouseMultiprogActions4()

        Try
            If mseMultiProChk4.CheckState = Windows.Forms.CheckState.Checked Then
                mseMultiProChk4.CheckState = Windows.Forms.CheckState.Unchecked
                ' A value outside 0 to 13, such as 14 or 2.5, matches no branch and the step
                ' finishes having done nothing.
                If mouseActionOpt4.Text = 0.0 Then
                    deletKey()

                ElseIf mouseActionOpt4.Text = 1.0 Then

                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        xMove1 = CInt(mousePosXMult4.Text)
                        yMove1 = CInt(mousePosYMult4.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseActionOpt4.Text = 2.0 Then
                    entrKey()

                ElseIf mouseActionOpt4.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseActionOpt4.Text = 4.0 Then
                    endKey()

                ElseIf mouseActionOpt4.Text = 5.0 Then
                    tabKey()

                ElseIf mouseActionOpt4.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseActionOpt4.Text = 7.0 Then
                    psteKey()

                ElseIf mouseActionOpt4.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseActionOpt4.Text = 9.0 Then
                    Threading.Thread.Sleep(3000)

                ElseIf mouseActionOpt4.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseActionOpt4.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseActionOpt4.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseActionOpt4.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 5. It uses the same code table with mseMultiProChk5, mouseActionOpt5 and the Mult5
    ''' position boxes.
    ''' </summary>
    Public Sub mouseMultiprogActions5()

        Try
            If mseMultiProChk5.CheckState = Windows.Forms.CheckState.Checked Then
                mseMultiProChk5.CheckState = Windows.Forms.CheckState.Unchecked
                If mouseActionOpt5.Text = 0.0 Then
                    deletKey()

                ElseIf mouseActionOpt5.Text = 1.0 Then

                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        ' A coordinate that does not fit Integer or is not a number throws here.
                        ' Only this move is skipped.
                        xMove1 = CInt(mousePosXMult5.Text)
                        yMove1 = CInt(mousePosYMult5.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseActionOpt5.Text = 2.0 Then
                    entrKey()

                ElseIf mouseActionOpt5.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseActionOpt5.Text = 4.0 Then
                    endKey()

                ElseIf mouseActionOpt5.Text = 5.0 Then
                    tabKey()

                ElseIf mouseActionOpt5.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseActionOpt5.Text = 7.0 Then
                    psteKey()

                ElseIf mouseActionOpt5.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseActionOpt5.Text = 9.0 Then
                    Threading.Thread.Sleep(3000)

                ElseIf mouseActionOpt5.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseActionOpt5.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseActionOpt5.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseActionOpt5.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 6. It uses the same code table with mseMultiProChk6, mouseActionOpt6 and the Mult6
    ''' position boxes.
    ''' </summary>
    Public Sub mouseMultiprogActions6()

        Try
            If mseMultiProChk6.CheckState = Windows.Forms.CheckState.Checked Then
                mseMultiProChk6.CheckState = Windows.Forms.CheckState.Unchecked
                If mouseActionOpt6.Text = 0.0 Then
                    deletKey()

                ElseIf mouseActionOpt6.Text = 1.0 Then

                    Try

                        Dim xMove1 As Integer
                        Dim yMove1 As Integer
                        xMove1 = CInt(mousePosXMult6.Text)
                        yMove1 = CInt(mousePosYMult6.Text)
                        Cursor = New Cursor(Cursor.Current.Handle)
                        Dim xyMove1 As Point = New Point(xMove1, yMove1)
                        Cursor.Position = xyMove1
                    Catch
                    End Try

                ElseIf mouseActionOpt6.Text = 2.0 Then
                    entrKey()

                ElseIf mouseActionOpt6.Text = 3.0 Then
                    GenRigthDown()

                ElseIf mouseActionOpt6.Text = 4.0 Then
                    endKey()

                ElseIf mouseActionOpt6.Text = 5.0 Then
                    tabKey()

                ElseIf mouseActionOpt6.Text = 6.0 Then
                    cntrlCKey()

                ElseIf mouseActionOpt6.Text = 7.0 Then
                    psteKey()

                ElseIf mouseActionOpt6.Text = 8.0 Then
                    PrntScrKey()

                ElseIf mouseActionOpt6.Text = 9.0 Then
                    ' A wait of 3000 ms here blocks the caller, so any steps run after this one
                    ' start at least 3 s later.
                    Threading.Thread.Sleep(3000)

                ElseIf mouseActionOpt6.Text = 10.0 Then
                    Threading.Thread.Sleep(5000)

                ElseIf mouseActionOpt6.Text = 11.0 Then
                    Threading.Thread.Sleep(10000)

                ElseIf mouseActionOpt6.Text = 12.0 Then
                    Threading.Thread.Sleep(12000)

                ElseIf mouseActionOpt6.Text = 13.0 Then
                    Threading.Thread.Sleep(15000)

                End If
            End If
        Catch
        End Try
    End Sub
End Class
