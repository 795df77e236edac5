' Lets one click on chngInnerFpic4 give a whole set of windows the same user-picked background
' picture. OpenFileDialog1 supplies a single path. That path is then passed to a long run of
' Image.FromFile calls, and each result goes straight into the BackgroundImage of Panel1 to Panel4
' on one window after another. The dialog is the only state kept between clicks: after a
' successful pick it keeps its settings and file name, and on cancel they are cleared. ShowDialog
' blocks until the user answers, so no panel can change before a file has been chosen.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets one chosen image file as the background of Panel1 to Panel4 on each of 45 windows,
    ''' which is 180 assignments. Cancelling leaves every panel as it was, and any exception ends
    ''' the handler with no message.
    ''' </summary>
    Private Sub chngInnerFpic4_Click(sender As System.Object, e As System.EventArgs) Handles chngInnerFpic4.Click
        ' One Try covers the whole sequence. If a load fails partway, the panels already assigned
        ' keep the new image and the rest keep what they had. An unreadable or non-image file
        ' fails on the very first load, so in that case nothing changes at all.
        Try
            ' Title and Filter are set on every click because the Reset on the cancel path puts
            ' the dialog's properties back to their defaults.
            OpenFileDialog1.Title = "PELNELIA"
            ' Any file type can be picked. A file that is not an image is only rejected when
            ' Image.FromFile throws, and the empty Catch below swallows that.
            OpenFileDialog1.Filter = "All Files |*.*"
            ' Only Cancel is tested, so any other dialog result goes on to load the selected file.
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                ' Reset also clears the selected file name, so a cancelled pick does not carry the
                ' previous choice into the next click. After a successful pick no Reset happens,
                ' so that file name stays in the dialog.
                OpenFileDialog1.Reset()
                ' Exit Sub leaves the handler from inside the Try without entering the Catch.
                ' Because the Else branch never runs, no Image.FromFile call is made, so a
                ' cancelled pick opens and locks no file at all.
                Exit Sub
            Else
                ' Each panel gets its own Image from a separate Image.FromFile call. The file is
                ' read 180 times and no two panels share an Image object. Image.FromFile keeps the
                ' file open for as long as the returned Image exists, so the chosen file stays
                ' locked while these backgrounds are in use.
                CreatePic1.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' If this second load throws, the count is exact: CreatePic1.Panel4 is the only
                ' panel changed, so 1 of the 180 assignments is done and the other 179 are
                ' skipped.
                CreatePic1.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' Each load is one statement that both reads the file and stores the result, so a
                ' panel never ends up holding a half-loaded image: either the assignment happens
                ' or the exception skips it.
                CreatePic1.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' OpenFileDialog1.FileName is read again on every line instead of being kept in a
                ' local. Each load therefore uses whatever path the dialog holds at that moment,
                ' and nothing between these lines changes it.
                CreatePic1.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic1 is complete here, with 4 of 180 assignments made. From now on any
                ' failure leaves CreatePic1 fully updated and the current window partly or not at
                ' all.
                CreatePic2.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic2.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' Setting BackgroundImage replaces the panel's earlier image reference and, by the
                ' usual Control behaviour, raises BackgroundImageChanged and redraws the panel
                ' with the new picture.
                CreatePic2.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic2.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                CreatePic3.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic3.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic3.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic3.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Only the image changes. Whether it is tiled, stretched or centred still follows
                ' each panel's own BackgroundImageLayout, which this handler never sets.
                CreatePic4.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic4.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic4.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic4.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Counting on at four per window, CreatePic5 takes assignments 17 to 20.
                CreatePic5.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic5.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic5.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic5.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Each panel receives its own Image object, so a later change or disposal of one
                ' panel's background leaves the other 179 as they are.
                CreatePic6.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic6.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic6.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic6.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' The loads run one after another inside the Click handler on the UI thread. Until
                ' the last of the 180 reads finishes, the form neither repaints nor reacts to
                ' input, and a bigger file makes that pause longer.
                CreatePic7.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic7.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic7.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic7.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic8 covers assignments 29 to 32. If its Panel2 load fails, 30 panels have
                ' changed: 28 from the seven windows before it, plus its own Panel4 and Panel3.
                CreatePic8.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic8.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic8.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic8.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Image.FromFile reports a file it cannot decode as an OutOfMemoryException and a
                ' path it cannot find as a FileNotFoundException. Catch ex As Exception takes
                ' both, along with anything else these lines throw.
                CreatePic9.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic9.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic9.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic9.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' PLAYLISTCOLOR is tenth in the list. It is handled like the CreatePic windows
                ' around it, Panel4 first, and takes assignments 37 to 40.
                PLAYLISTCOLOR.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PLAYLISTCOLOR.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PLAYLISTCOLOR.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PLAYLISTCOLOR.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' By the time CreatePic11 begins, 40 assignments are done: ten windows with four
                ' panels each.
                CreatePic11.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic11.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic11.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic11.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' The file is opened once for every call. While all of these Image objects are
                ' alive, the file is held by as many of them as have loaded so far, up to 180.
                CreatePic12.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic12.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic12.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic12.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic13 covers assignments 49 to 52.
                CreatePic13.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic13.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic13.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic13.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Nothing is shared between these lines, neither a helper nor a loop. Any change
                ' to how the picture is loaded has to be made on each of the 180 lines in this
                ' branch.
                CreatePic14.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic14.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic14.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic14.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic15 covers assignments 57 to 60.
                CreatePic15.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic15.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic15.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic15.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' If the Panel4 load here fails, exactly 60 panels, on 15 whole windows, carry the
                ' new image.
                CreatePic16.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic16.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic16.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic16.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic17 is the last window filled from Panel4 down. After its four lines, 68
                ' assignments are done across 17 windows.
                CreatePic17.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic17.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic17.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic17.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' From here on each window's panels are set from Panel1 to Panel4 rather than
                ' Panel4 to Panel1. The order only decides which panels have already changed when
                ' a later load fails.
                Msg.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' This is assignment 70. If it fails, 69 panels have changed, the latest being
                ' Msg.Panel1, and Panel2 to Panel4 of Msg keep their old images.
                Msg.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                Msg.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                Msg.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' ViewSelector is the nineteenth window and takes assignments 73 to 76.
                ViewSelector.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ViewSelector.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ViewSelector.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ViewSelector.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' BIBLE starts at assignment 77, with 19 windows complete before it.
                BIBLE.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                BIBLE.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                BIBLE.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                BIBLE.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Setting a panel's BackgroundImage on a window that is not on screen still stores
                ' the image, and it shows the next time that window is drawn.
                FOOD.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FOOD.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FOOD.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FOOD.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' TimeConfig takes assignments 85 to 88.
                TimeConfig.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                TimeConfig.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                TimeConfig.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                TimeConfig.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' EDUCATION is the twenty-third window. After its Panel2, which is assignment 90,
                ' half of the 180 assignments are done.
                EDUCATION.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                EDUCATION.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                EDUCATION.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                EDUCATION.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' SPORTS covers assignments 93 to 96. A failure inside it leaves 92 to 95 panels
                ' changed, depending on which of its four loads throws.
                SPORTS.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                SPORTS.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                SPORTS.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                SPORTS.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' NEWS takes assignments 97 to 100. Once its Panel4 is set, 100 panels carry the
                ' new image.
                NEWS.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                NEWS.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                NEWS.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                NEWS.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' ANIMALS takes assignments 101 to 104.
                ANIMALS.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ANIMALS.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ANIMALS.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ANIMALS.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Like every window in this Panel1-first half, REVERSEPLAYER is changed top number
                ' last. A failure on its Panel3 leaves Panel1 and Panel2 new, and Panel3 and
                ' Panel4 old.
                REVERSEPLAYER.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                REVERSEPLAYER.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                REVERSEPLAYER.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                REVERSEPLAYER.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' FOWARDPLAYER takes assignments 109 to 112. The name is used as it stands and
                ' must match the object it refers to exactly.
                FOWARDPLAYER.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FOWARDPLAYER.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FOWARDPLAYER.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FOWARDPLAYER.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' STOPLAYER takes assignments 113 to 116.
                STOPLAYER.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                STOPLAYER.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                STOPLAYER.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                STOPLAYER.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' PLAY is the thirtieth window. After it, 120 of the 180 assignments, two thirds,
                ' are done.
                PLAY.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PLAY.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PLAY.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PLAY.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' PelneliaRunner takes assignments 121 to 124.
                PelneliaRunner.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PelneliaRunner.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PelneliaRunner.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                PelneliaRunner.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' SocialMedias takes assignments 125 to 128. A failure here still ends quietly in
                ' the Catch, with no message shown.
                SocialMedias.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                SocialMedias.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                SocialMedias.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                SocialMedias.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' VoiceWidget takes assignments 129 to 132.
                VoiceWidget.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                VoiceWidget.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                VoiceWidget.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                VoiceWidget.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' MediaLinksLogo takes assignments 133 to 136.
                MediaLinksLogo.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                MediaLinksLogo.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                MediaLinksLogo.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                MediaLinksLogo.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' AlronexLogo takes assignments 137 to 140.
                AlronexLogo.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                AlronexLogo.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                AlronexLogo.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                AlronexLogo.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' LornerixLogo takes assignments 141 to 144.
                LornerixLogo.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                LornerixLogo.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                LornerixLogo.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                LornerixLogo.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' FaceCMLogo is the thirty-seventh window and takes assignments 145 to 148. It is
                ' the last of the named windows before the remaining CreatePic ones.
                FaceCMLogo.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FaceCMLogo.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FaceCMLogo.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                FaceCMLogo.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' A window added to this list needs its four lines inside this Else branch, so it
                ' is skipped on cancel and its failures fall under the same Catch.
                CreatePic26.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' CreatePic26 takes assignments 149 to 152. From here the CreatePic windows run in
                ' falling order of their numbers, 26 and then 24 down to 18.
                CreatePic26.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic26.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic26.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic24 takes assignments 153 to 156.
                CreatePic24.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic24.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic24.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic24.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic23 takes assignments 157 to 160.
                CreatePic23.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic23.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic23.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic23.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic22 takes assignments 161 to 164.
                CreatePic22.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic22.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic22.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic22.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic21 takes assignments 165 to 168.
                CreatePic21.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic21.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic21.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic21.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic20 takes assignments 169 to 172. With only three windows left, a
                ' failure from here on still leaves well over nine tenths of the panels changed.
                CreatePic20.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic20.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic20.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic20.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic19 takes assignments 173 to 176.
                CreatePic19.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic19.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic19.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic19.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' CreatePic18 holds the final four assignments, 177 to 180. Every listed panel
                ' carries the new image only once all four of these succeed, and then control
                ' falls past End If and the handler ends normally.
                CreatePic18.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic18.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                CreatePic18.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                ' If this last load fails, 179 panels have changed and CreatePic18.Panel4 alone
                ' keeps its old image.
                CreatePic18.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
