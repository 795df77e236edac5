' Handles the player form's pointer location tools, action-number boxes and a few reset and play
' buttons. Each is a separate event handler with its own empty Catch, so any failure is swallowed
' and the handler just stops at the failing line. Timer142 drives a live readout of the pointer
' position: the start buttons turn it on, and editing either coordinate box turns it off. The Go
' buttons move the pointer to the typed coordinates, call a press routine and, when doMsearch is
' checked, start Timer108 either at once or after a delay. Timer109 types two search strings into
' the focused window with a pause between them, and Option Compare Text makes the string
' comparisons here, such as the TCount check in the list key handler, ignore case.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the group's background image and sets its two stored settings, PlayerGbColor2 and
    ''' PlayerGbfont2, to Nothing. The group's current ForeColor and Font are not changed here, only
    ''' the stored values. The handlers for groups 3 to 8 below do the same for their own numbered
    ''' controls and settings.
    ''' </summary>
    Sub playerPicRst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst2.Click
        Try
            PlayerGroup2.BackgroundImage = Nothing
            My.Settings.PlayerGbColor2 = Nothing
            My.Settings.PlayerGbfont2 = Nothing



        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same reset as playerPicRst2_Click, for PlayerGroup3 and its two numbered settings.
    ''' </summary>
    Sub playerPicRst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst3.Click
        Try
            PlayerGroup3.BackgroundImage = Nothing
            My.Settings.PlayerGbColor3 = Nothing
            My.Settings.PlayerGbfont3 = Nothing



        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same reset for PlayerGroup4 and its two numbered settings.
    ''' </summary>
    Sub playerPicRst4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst4.Click
        Try
            PlayerGroup4.BackgroundImage = Nothing
            My.Settings.PlayerGbColor4 = Nothing
            My.Settings.PlayerGbfont4 = Nothing



        Catch ex As Exception

        End Try
    End Sub
    Sub playerPicRst5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst5.Click
        Try
            PlayerGroup5.BackgroundImage = Nothing
            My.Settings.PlayerGbColor5 = Nothing
            My.Settings.PlayerGbfont5 = Nothing



        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same reset for PlayerGroup6; an exception on any of the three lines skips the ones after it.
    ''' </summary>
    Sub playerPicRst6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst6.Click
        Try
            PlayerGroup6.BackgroundImage = Nothing
            My.Settings.PlayerGbColor6 = Nothing
            My.Settings.PlayerGbfont6 = Nothing



        Catch ex As Exception

        End Try
    End Sub
    Sub playerPicRst7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst7.Click
        Try
            PlayerGroup7.BackgroundImage = Nothing
            My.Settings.PlayerGbColor7 = Nothing
            My.Settings.PlayerGbfont7 = Nothing



        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same reset for PlayerGroup8, the last of the numbered groups handled here.
    ''' </summary>
    Sub playerPicRst8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicRst8.Click
        Try
            PlayerGroup8.BackgroundImage = Nothing
            My.Settings.PlayerGbColor8 = Nothing
            My.Settings.PlayerGbfont8 = Nothing



        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns Timer142 on, exactly as srtMfuncTimer_Click does. It carries no Handles clause, so it
    ''' runs only when attached to an event with AddHandler.
    ''' </summary>
    Sub startPosTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Timer142.Enabled = True


        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of startPosTimer_Click; disabling a timer that is already off does nothing.
    ''' </summary>
    Sub stopPosTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Timer142.Enabled = False


        Catch

        End Try

    End Sub
    Public Sub Timer142_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer142.Tick
        Try
            ' This runs on every tick while Timer142 is enabled and shows the live screen position
            ' of the pointer beside the Location Search buttons.
            MfuncXLb.Text = Control.MousePosition.X
            ' X and Y are read by two separate MousePosition calls, so a fast pointer move between
            ' them can pair an X and a Y from slightly different moments. The integers reach Text
            ' by implicit conversion to string.
            MfuncYlb.Text = Control.MousePosition.Y


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Moves the screen pointer to the typed coordinates, then calls RightDown, and starts Timer108
    ''' at once when doMsearch is checked. The pointer is placed before RightDown runs, so the
    ''' routine acts at the new position.
    ''' </summary>
    Sub mouseGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mouseGo.Click
        Try

            ' With Option Strict off, the text is converted to Integer here. "120" gives 120 and
            ' "12.6" rounds to 13, while empty or non-numeric text throws; the Catch swallows it
            ' and the pointer is not moved.
            Dim x As Integer = mousePosX.Text
            Dim y As Integer = mousePosY.Text
            ' Sets the form's cursor to one built from the handle of Cursor.Current, so the shape
            ' shown over the form stays the one in use at the click.
            Me.Cursor = New Cursor(Cursor.Current.Handle)
            Dim nPos As New Point(x, y)
            ' Cursor.Position is in screen coordinates, the same ones Timer142 shows, so a
            ' position read from the live labels and typed into the boxes lands at that point. (0,
            ' 0) is the top-left of the primary screen.
            Cursor.Position = nPos
            RightDown()

            ' Timer108 is only enabled in this handler, not disabled, so a second click while it
            ' is running leaves it running.
            If doMsearch.CheckState = CheckState.Checked Then
                Timer108.Enabled = True

            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as mouseGo_Click, but it calls GenRigthDown instead of RightDown and delays
    ''' Timer108 by 5 seconds.
    ''' </summary>
    Sub mouseOutGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mouseOutGo.Click
        Try

            Dim x As Integer = mousePosX.Text
            Dim y As Integer = mousePosY.Text
            Me.Cursor = New Cursor(Cursor.Current.Handle)
            Dim nPos As New Point(x, y)
            Cursor.Position = nPos
            GenRigthDown()



            If doMsearch.CheckState = CheckState.Checked Then
                ' Timer108 starts 5 seconds later by a one-shot timer, so the form keeps
                ' responding for that time.
                EnableTimerAfter(Timer108, 5000)

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Runs mouseSingleprogActions; any exception it throws ends the click silently.
    ''' </summary>
    Sub MsFSingleGoEjec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MsFSingleGoEjec.Click
        Try
            mouseSingleprogActions()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The five routines run in this order inside one Try, so if one throws, the ones after it are
    ''' skipped for that click.
    ''' </summary>
    Sub MsFmultiGoEjec1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MsFmultiGoEjec1.Click
        Try
            mouseMultiprogActions()
            mouseMultiprogActions2()
            mouseMultiprogActions3()
            mouseMultiprogActions4()
            mouseMultiprogActions5()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs only the sixth routine, kept apart from the five above.
    ''' </summary>
    Sub MsFmultiGoEjec2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MsFmultiGoEjec2.Click
        Try
            mouseMultiprogActions6()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Checks doMmultiSearch1 to 5. Boxes already checked stay checked and raise no change event,
    ''' while each of the others raises its CheckedChanged and CheckStateChanged events as it is
    ''' set. Nothing here unchecks any box.
    ''' </summary>
    Sub mseSelectIT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mseSelectIT1.Click
        Try
            doMmultiSearch1.CheckState = CheckState.Checked
            doMmultiSearch2.CheckState = CheckState.Checked
            doMmultiSearch3.CheckState = CheckState.Checked
            doMmultiSearch4.CheckState = CheckState.Checked
            doMmultiSearch5.CheckState = CheckState.Checked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for mseMultiProChk1 to 5.
    ''' </summary>
    Sub mseSelectAllActive1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mseSelectAllActive1.Click
        Try
            mseMultiProChk1.CheckState = CheckState.Checked
            mseMultiProChk2.CheckState = CheckState.Checked
            mseMultiProChk3.CheckState = CheckState.Checked
            mseMultiProChk4.CheckState = CheckState.Checked
            mseMultiProChk5.CheckState = CheckState.Checked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Second group's counterpart of mseSelectIT1_Click, for boxes 6 to 10.
    ''' </summary>
    Sub mseSelectIT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mseSelectIT2.Click
        Try
            doMmultiSearch6.CheckState = CheckState.Checked
            doMmultiSearch7.CheckState = CheckState.Checked
            doMmultiSearch8.CheckState = CheckState.Checked
            doMmultiSearch9.CheckState = CheckState.Checked
            doMmultiSearch10.CheckState = CheckState.Checked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Second group's counterpart of mseSelectAllActive1_Click, for boxes 6 to 10.
    ''' </summary>
    Sub mseSelectAllActive2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mseSelectAllActive2.Click
        Try
            mseMultiProChk6.CheckState = CheckState.Checked
            mseMultiProChk7.CheckState = CheckState.Checked
            mseMultiProChk8.CheckState = CheckState.Checked
            mseMultiProChk9.CheckState = CheckState.Checked
            mseMultiProChk10.CheckState = CheckState.Checked
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' When FadeOutInScnds is checked, an emptied box is refilled with "5". Setting Text raises
    ''' TextChanged again, but that second pass sees "5" and changes nothing, so there is no loop.
    ''' Text of only spaces is not "" and is left alone, and nothing happens at all while
    ''' FadeOutInScnds is unchecked.
    ''' </summary>
    Sub UserInputSeconds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserInputSeconds.TextChanged
        Try
            If FadeOutInScnds.CheckState = CheckState.Checked Then
                If UserInputSeconds.Text = "" Then

                    UserInputSeconds.Text = "5"
                End If


            End If
        Catch

        End Try


    End Sub
    ''' <summary>
    ''' Starts the live pointer readout. Timer142 keeps ticking until stopMfuctimer is clicked or an
    ''' edit to mousePosX or mousePosY disables it.
    ''' </summary>
    Sub srtMfuncTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles srtMfuncTimer.Click
        Try
            Timer142.Enabled = True


        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Stops the readout; the labels keep the last position they showed.
    ''' </summary>
    Sub stopMfuctimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopMfuctimer.Click
        Try
            Timer142.Enabled = False


        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Any edit to the X box, including one made in code, stops the Timer142 readout, so the labels
    ''' freeze while coordinates are typed.
    ''' </summary>
    Sub mousePosX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mousePosX.TextChanged
        Try
            Timer142.Enabled = False


        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same as mousePosX_TextChanged, for the Y box.
    ''' </summary>
    Sub mousePosY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mousePosY.TextChanged

        Try
            Timer142.Enabled = False


        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Runs on every keystroke, so typing "16" checks "1" first, which passes, and then "16", which
    ''' gets the action notice.
    ''' </summary>
    Sub TAOpTtimeBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox1.TextChanged
        Try
            ' With Option Strict off, the box text is converted to a number for these comparisons.
            ' Text that isn't a number gets the notice before any conversion, as the action boxes
            ' such as OPTPicBox1 do; an emptied box still throws, and the empty Catch hides both
            ' messages. Valid actions are 0 to 15, so 15 passes while 16 or -1 shows the notice.
            If (TAOpTtimeBox1.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox1.Text)) OrElse (TAOpTtimeBox1.Text < 0 Or TAOpTtimeBox1.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            ' All four category states are tested with And, so this notice shows only when every
            ' one of the four boxes is unchecked. It can follow the action notice on the same
            ' edit, always in that order.
            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same two checks as TAOpTtimeBox1_TextChanged, for box 9.
    ''' </summary>
    Sub TAOpTtimeBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox9.TextChanged
        Try
            If (TAOpTtimeBox9.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox9.Text)) OrElse (TAOpTtimeBox9.Text < 0 Or TAOpTtimeBox9.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same two checks, for box 2.
    ''' </summary>
    Sub TAOpTtimeBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox2.TextChanged
        Try
            If (TAOpTtimeBox2.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox2.Text)) OrElse (TAOpTtimeBox2.Text < 0 Or TAOpTtimeBox2.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same two checks, for box 3.
    ''' </summary>
    Sub TAOpTtimeBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox3.TextChanged
        Try
            If (TAOpTtimeBox3.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox3.Text)) OrElse (TAOpTtimeBox3.Text < 0 Or TAOpTtimeBox3.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same two checks, for box 4.
    ''' </summary>
    Sub TAOpTtimeBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox4.TextChanged
        Try
            If (TAOpTtimeBox4.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox4.Text)) OrElse (TAOpTtimeBox4.Text < 0 Or TAOpTtimeBox4.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same two checks, for box 5.
    ''' </summary>
    Sub TAOpTtimeBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox5.TextChanged
        Try
            If (TAOpTtimeBox5.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox5.Text)) OrElse (TAOpTtimeBox5.Text < 0 Or TAOpTtimeBox5.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same two checks, for box 6.
    ''' </summary>
    Sub TAOpTtimeBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox6.TextChanged
        Try
            If (TAOpTtimeBox6.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox6.Text)) OrElse (TAOpTtimeBox6.Text < 0 Or TAOpTtimeBox6.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same two checks, for box 7.
    ''' </summary>
    Sub TAOpTtimeBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox7.TextChanged
        Try
            If (TAOpTtimeBox7.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox7.Text)) OrElse (TAOpTtimeBox7.Text < 0 Or TAOpTtimeBox7.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same two checks, for box 8.
    ''' </summary>
    Sub TAOpTtimeBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox8.TextChanged
        Try
            If (TAOpTtimeBox8.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox8.Text)) OrElse (TAOpTtimeBox8.Text < 0 Or TAOpTtimeBox8.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same two checks, for box 10.
    ''' </summary>
    Sub TAOpTtimeBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox10.TextChanged
        Try
            If (TAOpTtimeBox10.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox10.Text)) OrElse (TAOpTtimeBox10.Text < 0 Or TAOpTtimeBox10.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same two checks, for box 11.
    ''' </summary>
    Sub TAOpTtimeBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox11.TextChanged
        Try
            If (TAOpTtimeBox11.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox11.Text)) OrElse (TAOpTtimeBox11.Text < 0 Or TAOpTtimeBox11.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same two checks, for box 12; typing "15" passes through "1" and "15" with no notice.
    ''' </summary>
    Sub TAOpTtimeBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAOpTtimeBox12.TextChanged
        Try
            If (TAOpTtimeBox12.Text.Trim() <> "" And Not IsNumeric(TAOpTtimeBox12.Text)) OrElse (TAOpTtimeBox12.Text < 0 Or TAOpTtimeBox12.Text >= 16) Then

                MsgBox("Enter an Action from: 0 - 15." & vbCr & "Entre una Acción entre el: 0 - 15.", MsgBoxStyle.Information, "Pelnelia")

            End If

            If SongFunctionsCheckBox.CheckState = CheckState.Unchecked And PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked And IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked And DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked Then
                MsgBox("Select the Function Category in Global Settings." & vbCr & "Seleccionar la Categoría de Función en la Configuración General.", MsgBoxStyle.Information, "Pelnelia")
            End If


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The panel is shrunk to zero size as well as hidden. Setting Visible back to True alone would
    ''' leave it at zero size, so its Size has to be set again too.
    ''' </summary>
    Sub closeSearchPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeSearchPanel.Click
        Try
            LocationFuntionsPanel.Size = New System.Drawing.Size(0, 0)

            LocationFuntionsPanel.Visible = False

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as mouseOutGo_Click, with a longer delay before Timer108 starts.
    ''' </summary>
    Sub mouseOutGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mouseOutGo2.Click
        Try

            Dim x As Integer = mousePosX.Text
            Dim y As Integer = mousePosY.Text
            Me.Cursor = New Cursor(Cursor.Current.Handle)
            Dim nPos As New Point(x, y)
            Cursor.Position = nPos
            GenRigthDown()

            If doMsearch.CheckState = CheckState.Checked Then
                ' This is the same pattern as mouseOutGo, but with a 10 second wait before
                ' Timer108 starts.
                EnableTimerAfter(Timer108, 10000)

            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' As an Async Sub event handler, it returns to the timer at the Await, and the remaining lines
    ''' resume on the UI thread after the delay. The Try still covers those later lines. Timer109
    ''' stays off during the wait, so only code that enables it again can start another run
    ''' meanwhile.
    ''' </summary>
    Async Sub Timer109_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer109.Tick


        Try
            ' The timer turns itself off before the sends, so the two searches are sent once per
            ' enable even if a Send throws.
            Timer109.Enabled = False
            ' SendKeys sends to whichever window has focus. The characters + ^ % ~ ( ) { } [ ] in
            ' the search text are wrapped in braces so they are typed literally.
            SendKeys.Send(EscapeSendKeys(mousefunctSearch.Text))

            ' "{ENTER}" in braces is the SendKeys code for the Enter key, not literal text.
            SendKeys.Send("{ENTER}")
            ' This wait lasts 5 seconds between the two searches without blocking the UI thread, so
            ' the form keeps repainting and responding meanwhile.
            Await Task.Delay(5000)

            ' The second search goes to whatever window has focus after the 5 seconds, which need
            ' not be the one that got the first.
            SendKeys.Send(EscapeSendKeys(mousefunctSearch2.Text))

            SendKeys.Send("{ENTER}")
            ' Reached only when all four sends succeed; if one throws, this line is skipped and
            ' mouseClckProg stays checked.
            mouseClckProg.CheckState = CheckState.Unchecked

        Catch

        End Try


    End Sub
    ''' <summary>
    ''' Starts player 1 when Enter is pressed in ChordsDJList1; other keys do nothing.
    ''' </summary>
    Sub ChordsDJ1List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList1.KeyPress
        Try

            ' Character code 13 is the carriage return that Enter produces in KeyPress.
            If Asc(e.KeyChar) = 13 Then

                Try
                    ' Both sides are strings, so this is a text comparison under Option Compare
                    ' Text, not a numeric one. "" and "0" take the empty branch and nothing
                    ' happens, while "5" or "10" sort after "0" and start the player.
                    If TCount.Text <= "0" Then

                    Else

                        ' The two picture boxes and Unpause1 are enabled before player1 runs. If
                        ' player1 throws, the inner Catch skips the lines after it, so cmplayer1
                        ' stays hidden and the selection buttons keep their earlier state.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        Unpause1.Enabled = True
                        player1()

                        cmplayer1.Visible = True


                        Unpause1.Enabled = True
                        ' After this branch, Unpause1 ends up enabled but hidden.
                        Unpause1.Visible = False
                        backselec1.Enabled = True
                        fowardselec1.Enabled = True
                        ' Reading My.Forms.Menu creates the default Menu form instance if none
                        ' exists yet.
                        My.Forms.Menu.Unpause.Enabled = True



                    End If

                Catch

                End Try
            End If
        Catch

        End Try

    End Sub

End Class
