' Resets a set of sixteen child windows to one common size and switches this form between a wide
' and a compact layout. The reset handler gives every window in the set 270 by 190 and the ten
' rich text boxes inside CreatePic1 43 by 15. It then minimizes and restores each visible window
' from CreatePic16 down to CreatePic2. The moreoptions and moreoptions2 click handlers undo each
' other: one widens the form and hides two picture boxes, and the other narrows it and shows them
' again.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause below can bind its Click event; it is visible
    ''' only in the compact layout.
    ''' </summary>
    Friend WithEvents moreoptions As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Always hidden and shown together with moreoptions, so the two picture boxes appear only in
    ''' the 150-wide layout.
    ''' </summary>
    Friend WithEvents MinimVideoScreen As System.Windows.Forms.PictureBox

   Private Sub PicBoxesRstSizes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxesRstSizes.Click
      ' Any exception ends the handler silently, so a failure on one line leaves every later
      ' window unreset and no error is shown.
      Try

         ' All sixteen windows, including PLAYLISTCOLOR in the tenth slot, get the same 270 by 190
         ' size, so after a reset they match.
         CreatePic1.Size = New Size(270, 190)
         CreatePic2.Size = New Size(270, 190)
         CreatePic3.Size = New Size(270, 190)
         CreatePic4.Size = New Size(270, 190)
         CreatePic5.Size = New Size(270, 190)
         CreatePic6.Size = New Size(270, 190)
         CreatePic7.Size = New Size(270, 190)
         CreatePic8.Size = New Size(270, 190)
         CreatePic9.Size = New Size(270, 190)
         PLAYLISTCOLOR.Size = New Size(270, 190)
         CreatePic11.Size = New Size(270, 190)
         CreatePic12.Size = New Size(270, 190)
         CreatePic13.Size = New Size(270, 190)
         CreatePic14.Size = New Size(270, 190)
         CreatePic15.Size = New Size(270, 190)
         CreatePic16.Size = New Size(270, 190)


         ' Only CreatePic1's ten rich text boxes are resized here, to 43 by 15; inner controls of
         ' the other windows keep their current sizes.
         CreatePic1.CreateRichTextBox1.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox2.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox3.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox4.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox5.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox6.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox7.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox8.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox9.Size = New System.Drawing.Size(43, 15)
         CreatePic1.CreateRichTextBox10.Size = New System.Drawing.Size(43, 15)


         ' For each visible window, minimizing and then setting Normal leaves it in the normal
         ' state at the size set above; hidden windows fail the check and are not touched.
         If CreatePic16.Visible Then
            CreatePic16.WindowState = FormWindowState.Minimized
            CreatePic16.WindowState = FormWindowState.Normal
         End If
         If (CreatePic15.Visible) Then
            CreatePic15.WindowState = FormWindowState.Minimized
            CreatePic15.WindowState = FormWindowState.Normal
         End If
         If CreatePic14.Visible Then
            CreatePic14.WindowState = FormWindowState.Minimized
            CreatePic14.WindowState = FormWindowState.Normal
         End If
         If CreatePic13.Visible Then
            CreatePic13.WindowState = FormWindowState.Minimized
            CreatePic13.WindowState = FormWindowState.Normal
         End If
         If CreatePic12.Visible Then
            CreatePic12.WindowState = FormWindowState.Minimized
            CreatePic12.WindowState = FormWindowState.Normal
         End If
         If CreatePic11.Visible Then
            CreatePic11.WindowState = FormWindowState.Minimized
            CreatePic11.WindowState = FormWindowState.Normal
         End If
         If PLAYLISTCOLOR.Visible Then
            PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
            PLAYLISTCOLOR.WindowState = FormWindowState.Normal
         End If
         If CreatePic9.Visible Then
            CreatePic9.WindowState = FormWindowState.Minimized
            CreatePic9.WindowState = FormWindowState.Normal
         End If
         If CreatePic8.Visible Then
            CreatePic8.WindowState = FormWindowState.Minimized
            CreatePic8.WindowState = FormWindowState.Normal
         End If
         If CreatePic7.Visible Then
            CreatePic7.WindowState = FormWindowState.Minimized
            CreatePic7.WindowState = FormWindowState.Normal
         End If
         If CreatePic6.Visible Then
            CreatePic6.WindowState = FormWindowState.Minimized
            CreatePic6.WindowState = FormWindowState.Normal
         End If
         If CreatePic5.Visible Then
            CreatePic5.WindowState = FormWindowState.Minimized
            CreatePic5.WindowState = FormWindowState.Normal
         End If
         If CreatePic4.Visible Then
            CreatePic4.WindowState = FormWindowState.Minimized
            CreatePic4.WindowState = FormWindowState.Normal
         End If
         If CreatePic3.Visible Then
            CreatePic3.WindowState = FormWindowState.Minimized
            CreatePic3.WindowState = FormWindowState.Normal
         End If
         If CreatePic2.Visible Then
            CreatePic2.WindowState = FormWindowState.Minimized
            CreatePic2.WindowState = FormWindowState.Normal


         End If

      Catch ex As Exception

      End Try
   End Sub
   ''' <summary>
   ''' Switches to the wide layout; moreoptions hides itself here, so moreoptions2 is the control
   ''' left to switch back.
   ''' </summary>
   Private Sub moreoptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moreoptions.Click
      Try
         moreoptions.Visible = False
         MinimVideoScreen.Visible = False
         ' Width grows from the compact 150 to 294, a gain of 144 pixels, while the height stays
         ' at 616 in both layouts.
         Me.Size = New Size(294, 616)
      Catch ex As Exception

      End Try
   End Sub

   ''' <summary>
   ''' Reverses moreoptions_Click exactly: the same two picture boxes become visible and the width
   ''' returns to 150.
   ''' </summary>
   Private Sub moreoptions2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moreoptions2.Click
      Try
         moreoptions.Visible = True
         Me.Size = New Size(150, 616)
         MinimVideoScreen.Visible = True

      Catch ex As Exception

      End Try
   End Sub

End Class
