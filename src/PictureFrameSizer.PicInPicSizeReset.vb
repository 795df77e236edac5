' Resets the picture-in-picture layout when the PicInPicSzRset button is clicked. The handler
' reaches into CreatePic1 and gives fifty picpanel controls and ten CreateRichTextBox controls
' fixed starting sizes. It reads no state, takes nothing from its event arguments, and can be
' clicked any number of times with the same result. Every assignment runs inside one Try block, so
' any exception stops the run at the control that raised it.
Imports System.Media 'allows for sounds 
Imports System.Windows.Media

Partial Public Class PictureFrameSizer

Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles PicInPicSzRset.Click and ignores sender and e, so each click writes the same
    ''' hard-coded sizes no matter what the controls held before. It returns no value; its only
    ''' effect is on the Size properties of CreatePic1's controls.
    ''' </summary>
    Private Sub PicInPicSzRset_Click(sender As System.Object, e As System.EventArgs) Handles PicInPicSzRset.Click
        ' The statements run top to bottom in one block. If one assignment throws, the controls
        ' before it keep their new size, the ones after it keep their old size, and the empty
        ' Catch below ends the click with no message.
        Try

            'Intitial sizer
            CreatePic1.picpanel1.Size = New System.Drawing.Size(23, 29)
            ' picpanel1 through picpanel50 each get width 23 and height 29. Each panel is named
            ' one by one rather than looped over, so a new panel is reset only if its own line is
            ' added to this run.
            CreatePic1.picpanel2.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel3.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel4.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel5.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel6.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel7.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel8.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel9.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel10.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel11.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel12.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel13.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel14.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel15.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel16.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel17.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel18.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel19.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel20.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel21.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel22.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel23.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel24.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel25.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel26.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel27.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel28.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel29.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel30.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel31.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel32.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel33.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel34.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel35.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel36.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel37.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel38.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel39.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel40.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel41.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel42.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel43.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel44.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel45.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel46.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel47.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel48.Size = New System.Drawing.Size(23, 29)
            CreatePic1.picpanel49.Size = New System.Drawing.Size(23, 29)
            ' picpanel50 is the last panel this handler touches; any panel with a higher number
            ' keeps whatever size it already had.
            CreatePic1.picpanel50.Size = New System.Drawing.Size(23, 29)

            ' CreateRichTextBox1 through CreateRichTextBox10 each get width 43 and height 15.
            ' These run only after all fifty panels succeed, so an exception in the panel run
            ' leaves every text box at its old size.
            CreatePic1.CreateRichTextBox1.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox2.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox3.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox4.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox5.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox6.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox7.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox8.Size = New System.Drawing.Size(43, 15)
            CreatePic1.CreateRichTextBox9.Size = New System.Drawing.Size(43, 15)
            ' CreateRichTextBox10 is the last control resized. Nothing else in CreatePic1 is reset
            ' by this click.
            CreatePic1.CreateRichTextBox10.Size = New System.Drawing.Size(43, 15)


        Catch ex As Exception

        End Try
    End Sub
    'END OF DOT/PICTURE IMAGE SIZE SETTINGS SUB********************************************************************************************************************************


End Class
