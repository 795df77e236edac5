' Lets the user collapse or expand each of sixteen picture list boxes and eight widget list boxes,
' and open or close two helper forms. Every list box has a pair of buttons, and the pair works as
' a toggle. The reduce button hides itself, shows its partner and sets the list box to 200 by 28.
' The partner does the reverse and sets it to 608 by 28. Three close handlers hide the shared
' WebAndPicturesPanel, and a timer keeps resetting the first picture list's width. Each handler
' puts its work in a Try with an empty Catch, so any exception is dropped silently.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

''' <summary>
''' Runs on every Timer382 tick. It sets PictureListBox1's width to clx minus alx and then calls
''' sync. The width is reassigned on every tick, so while the timer is running it overwrites
''' whatever width PicReduc1_Click or PicBoxNormal1_Click last gave PictureListBox1.
''' </summary>
Private Sub Timer382_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer382.Tick

        Try
            ' Worked example: clx 700 and alx 92 give a width of 608. Only Width is assigned, so
            ' the list box keeps its current height.
            PictureListBox1.Width= clx-alx
            ' sync is reached only if the width assignment succeeds. If that line throws, the
            ' empty Catch skips sync for this tick, and the next tick repeats both steps.
            sync()
        Catch
        End Try
    End Sub

#Region "PhotoAlbums"
    ''' <summary>
    ''' This is one of three handlers that hide the same WebAndPicturesPanel; the others are
    ''' CloseWPTPnlMnu5a_Click and WidgClose3_Click. Hiding the panel does not touch any list box
    ''' size, so each list keeps its collapsed or expanded width until it is toggled again.
    ''' </summary>
    Private Sub ExtpClose6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtpClose6.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Gives the same result as ExtpClose6_Click from a different control. To change what closing
    ''' the panel does, edit all three close handlers alike.
    ''' </summary>
    Private Sub CloseWPTPnlMnu5a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseWPTPnlMnu5a.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Collapses picture list 1. PicBoxNormal1_Click reverses each of these three steps. After
    ''' either handler runs, exactly one of PicReduc1 and PicBoxNormal1 is visible, so the user is
    ''' only offered the opposite state.
    ''' </summary>
    Private Sub PicReduc1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc1.Click
        Try
            PicReduc1.Visible = False
            PicBoxNormal1.Visible = True
            ' The height is 28 in both states. Only the width changes, between 200 collapsed and
            ' 608 expanded, a difference of 408 pixels.
            PictureListBox1.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists 2 through 16 copy list 1's pattern, each with its own numbered controls. A handler
    ''' changes only its own reduce button, normal button and list box, so every list collapses
    ''' independently.
    ''' </summary>
    Private Sub PicReduc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc2.Click
        Try
            PicReduc2.Visible = False
            PicBoxNormal2.Visible = True
            ' A whole Size is assigned rather than just Width, so this also forces the height back
            ' to 28 if other code had changed it.
            PictureListBox2.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' To change the collapsed width, edit the 200 in all sixteen picture handlers and all eight
    ''' widget handlers. They share no constant, so a missed handler would leave one list with a
    ''' different width.
    ''' </summary>
    Private Sub PicReduc3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc3.Click
        Try
            PicReduc3.Visible = False
            PicBoxNormal3.Visible = True
            PictureListBox3.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc4.Click
        Try
            PicReduc4.Visible = False
            PicBoxNormal4.Visible = True
            PictureListBox4.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The visibility swap runs before the resize.
    ''' </summary>
    Private Sub PicReduc5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc5.Click
        Try
            PicReduc5.Visible = False
            PicBoxNormal5.Visible = True
            ' If this assignment throws, the buttons are already swapped but the list box keeps
            ' its old width. The empty Catch leaves it that way until the partner button is
            ' clicked.
            PictureListBox5.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc6.Click
        Try
            PicReduc6.Visible = False
            PicBoxNormal6.Visible = True
            PictureListBox6.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each handler is bound to its own control through Handles. If a numbered control is renamed
    ''' in the form, the matching Handles clause must be renamed with it.
    ''' </summary>
    Private Sub PicReduc7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc7.Click
        Try
            PicReduc7.Visible = False
            PicBoxNormal7.Visible = True
            PictureListBox7.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc8.Click
        Try
            PicReduc8.Visible = False
            PicBoxNormal8.Visible = True
            PictureListBox8.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc9.Click
        Try
            PicReduc9.Visible = False
            PicBoxNormal9.Visible = True
            PictureListBox9.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists 10 to 16 follow the same scheme. Here only list 1 is also resized by Timer382_Tick, so
    ''' their widths change only through these buttons.
    ''' </summary>
    Private Sub PicReduc10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc10.Click
        Try
            PicReduc10.Visible = False
            PicBoxNormal10.Visible = True
            PictureListBox10.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc11.Click
        Try
            PicReduc11.Visible = False
            PicBoxNormal11.Visible = True
            PictureListBox11.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same collapse for list 12. As in every handler here, the picture list's contents and
    ''' selection are left alone; only its size and the two buttons change.
    ''' </summary>
    Private Sub PicReduc12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc12.Click
        Try
            PicReduc12.Visible = False
            PicBoxNormal12.Visible = True
            PictureListBox12.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc13.Click
        Try
            PicReduc13.Visible = False
            PicBoxNormal13.Visible = True
            PictureListBox13.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc14.Click
        Try
            PicReduc14.Visible = False
            PicBoxNormal14.Visible = True
            PictureListBox14.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicReduc15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc15.Click
        Try
            PicReduc15.Visible = False
            PicBoxNormal15.Visible = True
            PictureListBox15.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Last picture collapse handler; list 16 is the highest number handled in this region.
    ''' </summary>
    Private Sub PicReduc16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReduc16.Click
        Try
            PicReduc16.Visible = False
            PicBoxNormal16.Visible = True
            PictureListBox16.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Expands picture list 1 to 608 by 28 and swaps the buttons back so the reduce button is
    ''' offered again. For this list only, the next Timer382 tick resets the width to clx minus alx.
    ''' </summary>
    Private Sub PicBoxNormal1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal1.Click
        Try
            PicReduc1.Visible = True
            PicBoxNormal1.Visible = False
            PictureListBox1.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores list 2. Together with PicReduc2_Click it forms a two-state toggle: clicking
    ''' whichever button is visible always switches to the other state.
    ''' </summary>
    Private Sub PicBoxNormal2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal2.Click
        Try
            PicReduc2.Visible = True
            PicBoxNormal2.Visible = False
            PictureListBox2.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal3.Click
        Try
            PicReduc3.Visible = True
            PicBoxNormal3.Visible = False
            PictureListBox3.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal4.Click
        Try
            PicReduc4.Visible = True
            PicBoxNormal4.Visible = False
            PictureListBox4.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal5.Click
        Try
            PicReduc5.Visible = True
            PicBoxNormal5.Visible = False
            PictureListBox5.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The same expand step for list 6. Expanding sets only the width back to 608; it does not
    ''' scroll or refresh the list.
    ''' </summary>
    Private Sub PicBoxNormal6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal6.Click
        Try
            PicReduc6.Visible = True
            PicBoxNormal6.Visible = False
            PictureListBox6.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal7.Click
        Try
            PicReduc7.Visible = True
            PicBoxNormal7.Visible = False
            PictureListBox7.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal8.Click
        Try
            PicReduc8.Visible = True
            PicBoxNormal8.Visible = False
            PictureListBox8.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores list 9. Its control names differ from its neighbours' only by the trailing number,
    ''' so copying a handler means changing all four numbered names.
    ''' </summary>
    Private Sub PicBoxNormal9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal9.Click
        Try
            PicReduc9.Visible = True
            PicBoxNormal9.Visible = False
            PictureListBox9.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal10.Click
        Try
            PicReduc10.Visible = True
            PicBoxNormal10.Visible = False
            PictureListBox10.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal11.Click
        Try
            PicReduc11.Visible = True
            PicBoxNormal11.Visible = False
            PictureListBox11.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal12.Click
        Try
            PicReduc12.Visible = True
            PicBoxNormal12.Visible = False
            PictureListBox12.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal13.Click
        Try
            PicReduc13.Visible = True
            PicBoxNormal13.Visible = False
            PictureListBox13.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal14.Click
        Try
            PicReduc14.Visible = True
            PicBoxNormal14.Visible = False
            PictureListBox14.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicBoxNormal15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal15.Click
        Try
            PicReduc15.Visible = True
            PicBoxNormal15.Visible = False
            PictureListBox15.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Last expand handler for the picture lists. It mirrors PicReduc16_Click exactly.
    ''' </summary>
    Private Sub PicBoxNormal16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxNormal16.Click
        Try
            PicReduc16.Visible = True
            PicBoxNormal16.Visible = False
            PictureListBox16.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Widgets"
    ''' <summary>
    ''' Hides WebAndPicturesPanel in the same way as ExtpClose6_Click and CloseWPTPnlMnu5a_Click,
    ''' but from a button in the widget group.
    ''' </summary>
    Private Sub WidgClose3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WidgClose3.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Widget lists 1 through 8 use the same 200 and 608 collapse-and-restore scheme as the picture
    ''' lists. PicWidgReduc and PicWidgNormal form the button pair, and WidgListBox is the list that
    ''' gets resized.
    ''' </summary>
    Private Sub PicWidgReduc1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc1.Click
        Try
            PicWidgReduc1.Visible = False
            PicWidgNormal1.Visible = True
            ' As with the picture lists, assigning the whole Size fixes the height at 28 in both
            ' states.
            WidgListBox1.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicWidgReduc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc2.Click
        Try
            PicWidgReduc2.Visible = False
            PicWidgNormal2.Visible = True
            WidgListBox2.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicWidgReduc3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc3.Click
        Try
            PicWidgReduc3.Visible = False
            PicWidgNormal3.Visible = True
            WidgListBox3.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicWidgReduc4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc4.Click
        Try
            PicWidgReduc4.Visible = False
            PicWidgNormal4.Visible = True
            WidgListBox4.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Collapse for widget list 5. The empty Catch means a failed resize leaves the buttons swapped
    ''' while the width stays the same.
    ''' </summary>
    Private Sub PicWidgReduc5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc5.Click
        Try
            PicWidgReduc5.Visible = False
            PicWidgNormal5.Visible = True
            WidgListBox5.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgReduc6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc6.Click
        Try
            PicWidgReduc6.Visible = False
            PicWidgNormal6.Visible = True
            WidgListBox6.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgReduc7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc7.Click
        Try
            PicWidgReduc7.Visible = False
            PicWidgNormal7.Visible = True
            WidgListBox7.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The widget group stops at 8, half as many lists as the picture group. Each number again
    ''' affects only its own controls.
    ''' </summary>
    Private Sub PicWidgReduc8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWidgReduc8.Click
        Try
            PicWidgReduc8.Visible = False
            PicWidgNormal8.Visible = True
            WidgListBox8.Size = New System.Drawing.Size(200, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Expands widget list 1 to 608 by 28 and shows PicWidgReduc1 again. No timer resizes the
    ''' widget lists here, so this width stays until the next click.
    ''' </summary>
    Private Sub PicWidgNormal1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal1.Click
        Try
            PicWidgReduc1.Visible = True
            PicWidgNormal1.Visible = False
            WidgListBox1.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgNormal2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal2.Click
        Try
            PicWidgReduc2.Visible = True
            PicWidgNormal2.Visible = False
            WidgListBox2.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgNormal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal3.Click
        Try
            PicWidgReduc3.Visible = True
            PicWidgNormal3.Visible = False
            WidgListBox3.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgNormal4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal4.Click
        Try
            PicWidgReduc4.Visible = True
            PicWidgNormal4.Visible = False
            WidgListBox4.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores widget list 5; it is the counterpart of PicWidgReduc5_Click.
    ''' </summary>
    Private Sub PicWidgNormal5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal5.Click
        Try
            PicWidgReduc5.Visible = True
            PicWidgNormal5.Visible = False
            WidgListBox5.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgNormal6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal6.Click
        Try
            PicWidgReduc6.Visible = True
            PicWidgNormal6.Visible = False
            WidgListBox6.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicWidgNormal7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal7.Click
        Try
            PicWidgReduc7.Visible = True
            PicWidgNormal7.Visible = False
            WidgListBox7.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Last widget expand handler; it mirrors PicWidgReduc8_Click.
    ''' </summary>
    Private Sub PicWidgNormal8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWidgNormal8.Click
        Try
            PicWidgReduc8.Visible = True
            PicWidgNormal8.Visible = False
            WidgListBox8.Size = New System.Drawing.Size(608, 28)
        Catch ex As Exception
        End Try
    End Sub



#End Region

#Region "MiscBtn"
    ''' <summary>
    ''' Opens the PictureFrameSizer form. The Minimized state is set before Normal, so the window
    ''' always goes through a state change. Whether it was hidden, minimized or already showing, it
    ''' ends up in the Normal state.
    ''' </summary>
    Private Sub PicFrameLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicFrameLoad.Click
        Try
            PictureFrameSizer.Show()
            PictureFrameSizer.WindowState = FormWindowState.Minimized
            PictureFrameSizer.WindowState = FormWindowState.Normal

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Closes PictureFrameSizer. PicFrameLoad_Click calls Show on the same reference, so the two
    ''' buttons act as an open and close pair for that form.
    ''' </summary>
    Private Sub PicFrameClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicFrameClose.Click
        Try
            PictureFrameSizer.Close()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens CollagesSaved the same way PicFrameLoad_Click opens PictureFrameSizer: Show, then
    ''' Minimized, then Normal, so the form always ends in the Normal state.
    ''' </summary>
    Private Sub CollageScenesOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollageScenesOn.Click
        Try
            CollagesSaved.Show()
            CollagesSaved.WindowState = FormWindowState.Minimized
            CollagesSaved.WindowState = FormWindowState.Normal

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes CollagesSaved. It pairs with CollageScenesOn_Click, and as everywhere in this file,
    ''' any exception from Close is dropped by the empty Catch.
    ''' </summary>
    Private Sub CollagesScnsOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollagesScnsOff.Click
        Try
            CollagesSaved.Close()
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
