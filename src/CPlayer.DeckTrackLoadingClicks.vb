Imports System.IO
Imports System.Data.OleDb
Imports WMPLib
Imports System.Drawing.Drawing2D

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Fonctions Chargements Fichiers"
    ''PLAYER 1

    'Chargement du fichier sélectionné par le DoubleClick ou le click Button1 pour lire et afficher les titres ajoutés sur la listbox(Auto Cliquer)
    Private Sub Seleclist_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Seleclist.MouseClick
        ' TransitionList is cleared on every click, before any dialog opens, so it only ever lists
        ' files from the latest append. A cancelled dialog leaves it empty.
        Try
            'Vider liste des Transitions audio
            TransitionList.Items.Clear()

            'Charger chanson playliste DJ
            If ChordsDJList1.Items.Count = 0 Then

                ' First load of an empty deck. The total and unplayed counters both take the list
                ' size, and the played and fade-in counters restart at 0. Appending later keeps
                ' the played and fade-in values. New tracks are not copied to TransitionList here,
                ' so it stays empty after a first load.
                Try
                    'Sélection Multiple
                    OpenFileDialog1.Multiselect = True

                    ' Reset returns the dialog to its defaults, which sets Multiselect back to
                    ' False. That is why Multiselect is assigned again before every ShowDialog.
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If

                    Dim file As String
                    ' Paths are added in the order the dialog returns them. Nothing checks them
                    ' against entries already in the list, so a file picked again appears twice.
                    For Each file In OpenFileDialog1.FileNames
                        'Ajouter a la liste
                        ChordsDJList1.Items.Add(file)
                    Next

                    'Compteur de Track
                    trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                    trackPlayer1.Text = ChordsDJList1.Items.Count
                    trackPlayer1Played.Text = (0)

                    'Compteur de fade in
                    FadesInTime.Text = (0)


                    'Format du compteur des musiques
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

                    'Voir si la musique est sélectionné sinon il seleectionne automatiquement le premier
                    If ChordsDJList1.SelectedIndex() = "-1" Then ChordsDJList1.SelectedIndex() = "0"

                    'Rendre visible le bouton pour voir transitionlists

                    TranspGLbOff1.Visible = True

                    ' Leaving here stops the append branch below from opening the dialog a second
                    ' time for the same click.
                    Exit Sub

                Catch ex As Exception
                    ' Any failure while loading ends the handler, and files already added stay in
                    ' the list.
                    Exit Sub
                End Try

            End If

            'Vider listbox2 de la playlist
            TransitionList.Items.Clear()

            ' This append branch runs only when the deck already holds tracks. TransitionList was
            ' cleared just before it, so after the loop its count equals the number of files
            ' picked this time. The counter lines below rely on that. Because one operand is an
            ' Integer, + adds the numbers instead of joining text: an unplayed box showing "5"
            ' plus 3 new files gives 8, not "53". If the box holds text that is not a number, that
            ' conversion throws. The empty Catch then ends the handler with the files already in
            ' both lists.
            Try
                'Sélection Multiple
                OpenFileDialog1.Multiselect = True

                ' Cancelling here leaves the deck's list and counters unchanged, and
                ' TransitionList stays empty.
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                    Exit Sub
                End If

                Dim filelist As String
                For Each filelist In OpenFileDialog1.FileNames
                    'Ajouter a la liste 1
                    ChordsDJList1.Items.Add(filelist)

                    'Ajouter a la listsbox les nouveaux fichiers pour les transitions
                    TransitionList.Items.Add(filelist)
                Next

                'Format du compteur des musiques
                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

                'Voir si la musique est sélectionné sinon il seleectionne automatiquement le premier
                If ChordsDJList1.SelectedIndex() = "-1" Then ChordsDJList1.SelectedIndex() = "0"

                'Compteur Track No tplayed + listbox Transitions
                trackPlayer1Notplay.Text = trackPlayer1Notplay.Text + TransitionList.Items.Count

                ''Compteur tracks total + listbox Transitions

                trackPlayer1.Text = trackPlayer1.Text + TransitionList.Items.Count


            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try


    End Sub

    'Chargement du fichier sélectionné par le DoubleClick ou le click Button1 pour lire et afficher les titres ajoutés sur la listbox(Auto Cliquer)
    Private Sub Seleclist_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Seleclist.MouseDoubleClick
        ' This handler repeats the MouseClick handler step for step. A change to one needs the
        ' same change in the other.
        Try
            'Vider liste des Transition audio
            TransitionList.Items.Clear()

            'Charger chanson playliste DJ
            If ChordsDJList1.Items.Count = 0 Then

                Try
                    'Sélection Multiple
                    OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If

                    Dim file As String
                    For Each file In OpenFileDialog1.FileNames
                        'Ajouter a la liste
                        ChordsDJList1.Items.Add(file)
                    Next

                    'Compteur de Track
                    trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                    trackPlayer1.Text = ChordsDJList1.Items.Count
                    trackPlayer1Played.Text = (0)

                    'Compteur de fade in
                    FadesInTime.Text = (0)

                    'Format du compteur des musiques
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

                    'Voir si la musique est sélectionné sinon il seleectionne automatiquement le premier
                    If ChordsDJList1.SelectedIndex() = "-1" Then ChordsDJList1.SelectedIndex() = "0"

                    'Rendre visible le bouton pour voir transitionlists

                    TranspGLbOff1.Visible = True

                    Exit Sub

                Catch ex As Exception
                    Exit Sub
                End Try

            End If

            'Vider listbox2 de la playlist
            TransitionList.Items.Clear()

            Try
                'Sélection Multiple
                OpenFileDialog1.Multiselect = True

                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                    Exit Sub
                End If

                Dim filelist As String
                For Each filelist In OpenFileDialog1.FileNames
                    'Ajouter a la liste 1
                    ChordsDJList1.Items.Add(filelist)

                    'Ajouter a la listsbox les nouveaux fichiers pour les transitions
                    TransitionList.Items.Add(filelist)
                Next

                'Format du compteur des musiques
                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)

                'Voir si la musique est sélectionné sinon il sélectionne automatiquement le premier
                If ChordsDJList1.SelectedIndex() = "-1" Then ChordsDJList1.SelectedIndex() = "0"

                'Compteur Track No tplayed + listbox Transitions
                trackPlayer1Notplay.Text = trackPlayer1Notplay.Text + TransitionList.Items.Count

                ''Compteur tracks total + listbox Transitions

                trackPlayer1.Text = trackPlayer1.Text + TransitionList.Items.Count

            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try


    End Sub

#End Region

#Region "Selection Vider Liste"


    'Fonction Vider listbox 1/2 Mettre Selection 0 dans Listbox
    Public Sub Selnone_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seleclist.MouseHover

    End Sub

    'Fonction exit Selection
    Public Sub Selnone_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seleclist.MouseLeave

    End Sub
#End Region

#Region "DoubleClick Double joue la musique dans Media Player 1"
    'Fonction DoubleClick pour jouer le MP3 sélectionné
    Public Sub playselec_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec1.DoubleClick
        Try
            ' Ouverture du fichier audio.
            player1()
            ' Visibilité Media Player 1 on

            Me.cmplayer1.Visible = True

            ' My.Forms.Menu is the default instance of the Menu form, created on first access if
            ' it does not exist yet. If player1() throws, the empty Catch skips both showing the
            ' player and enabling Unpause.
            My.Forms.Menu.Unpause.Enabled = True
        Catch
        End Try
    End Sub
    'Fonction DoubleClick pour jouer le MP3 sélectionné
    Public Sub playselec2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec2.DoubleClick
        ' Deck 2 only shows its player here. Unpause on the Menu form is not touched, unlike deck
        ' 1.
        Try
            ' Ouverture du fichier audio.
            player2()

            ' Visibilité Media Player 2 on
            cmplayer2.Visible = True
        Catch
        End Try
    End Sub
#End Region

#Region "Bouton Player 1"

    'Bouton2 pour fermer le media player 1 on
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide1.Click
        Try
            ' Only the control's visibility changes here. No call is made on the player itself.
            Me.cmplayer1.Visible = False
        Catch
        End Try
    End Sub
#End Region

#Region "Piste Jouer No Cliquer"

    ''Piste DJ Selectionner MP3 clique 3
    Public Sub Selectlist3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectlist3.Click
        ' Deck 3 follows the deck 1 steps with two differences. TCount3 receives the bare count
        ' without FormatNumber grouping, and its first load does not show TranspGLbOff1.
        Try

            'Vider liste des Transition audio
            TransitionList.Items.Clear()

            'Charger chanson playliste DJ on empêche qu'il ajoute a la liste déjà présente.
            If ChordsDJList3.Items.Count = 0 Then

                Try
                    'Sélection Multiple
                    OpenFileDialog3.Multiselect = True

                    If OpenFileDialog3.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog3.Reset()
                        Exit Sub
                    End If

                    Dim file As String
                    For Each file In OpenFileDialog3.FileNames
                        'Ajouter a la valeur selectionner playlist DJ
                        ChordsDJList3.Items.Add(file)

                    Next

                    'Compteur de Track
                    trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                    trackPlayer3.Text = ChordsDJList3.Items.Count
                    trackPlayer3Played.Text = (0)

                    'Compteur de fade in
                    FadesInTime3.Text = (0)

                    'Format du compteur des musiques
                    TCount3.Text = ChordsDJList3.Items.Count

                    'Voir si la musique est sélectionné sinon il selectionne automatiquement le premier
                    If ChordsDJList3.SelectedIndex() = "-1" Then ChordsDJList3.SelectedIndex() = "0"

                    Exit Sub

                Catch ex As Exception
                    Exit Sub
                End Try

            End If

            'Vider listbox2 de la playlist
            TransitionList.Items.Clear()

            Try
                'Sélection Multiple
                OpenFileDialog3.Multiselect = True

                If OpenFileDialog3.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog3.Reset()
                    Exit Sub
                End If

                Dim filelist As String
                For Each filelist In OpenFileDialog3.FileNames
                    'Ajouter a la liste 3
                    ChordsDJList3.Items.Add(filelist)

                    'Ajouter a la listsbox les nouveaux fichiers pour les transitions
                    TransitionList.Items.Add(filelist)
                Next

                'Compteur Track No tplayed + listbox Transitions
                trackPlayer3Notplay.Text = trackPlayer3Notplay.Text + TransitionList.Items.Count

                ''Compteur tracks total + listbox Transitions

                trackPlayer3.Text = trackPlayer3.Text + TransitionList.Items.Count

                'Format du compteur des musiques
                TCount3.Text = ChordsDJList3.Items.Count

                'Voir si la musique est sélectionné sinon il sélectionne automatiquement le premier
                If ChordsDJList3.SelectedIndex() = "-1" Then ChordsDJList3.SelectedIndex() = "0"
            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try
    End Sub

    '' Piste DJ Selectionner MP3 clique 5
    Public Sub Selectlist5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectlist6.Click
        ' The Handles clause, not the method name, ties this handler to Selectlist6 and deck 6.
        ' Unlike decks 1 and 3, TransitionList is not cleared on entry. It is cleared only just
        ' before the append dialog, so a first load here leaves whatever the previous append
        ' listed.
        Try

            'Charger chanson playliste DJ on empêche qu'il ajoute a la liste déjà présente.
            If ChordsDJList6.Items.Count = 0 Then

                Try
                    'Sélection Multiple
                    OpenFileDialog6.Multiselect = True

                    If OpenFileDialog6.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog6.Reset()
                        Exit Sub
                    End If

                    Dim file As String
                    For Each file In OpenFileDialog6.FileNames
                        'Ajouter a la valeur selectionner playlist DJ
                        ChordsDJList6.Items.Add(file)

                    Next

                    'Compteur de Track
                    trackPlayer6Notplay.Text = ChordsDJList6.Items.Count
                    trackPlayer6.Text = ChordsDJList6.Items.Count
                    trackPlayer6Played.Text = (0)

                    'Compteur de fade in
                    FadesInTime6.Text = (0)

                    'Format du compteur des musiques
                    TCount6.Text = ChordsDJList6.Items.Count

                    'Voir si la musique est sélectionné sinon il selectionne automatiquement le premier
                    If ChordsDJList6.SelectedIndex() = "-1" Then ChordsDJList6.SelectedIndex() = "0"

                    Exit Sub

                Catch ex As Exception
                    Exit Sub
                End Try

            End If

            'Vider listbox2 de la playlist
            TransitionList.Items.Clear()

            Try
                'Sélection Multiple
                OpenFileDialog6.Multiselect = True

                If OpenFileDialog6.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog6.Reset()
                    Exit Sub
                End If

                Dim filelist As String
                For Each filelist In OpenFileDialog6.FileNames
                    'Ajouter a la liste 6
                    ChordsDJList6.Items.Add(filelist)

                    'Ajouter a la listsbox les nouveaux fichiers pour les transitions
                    TransitionList.Items.Add(filelist)
                Next

                'Compteur Track No tplayed + listbox Transitions
                trackPlayer6Notplay.Text = trackPlayer6Notplay.Text + TransitionList.Items.Count

                ''Compteur tracks total + listbox Transitions

                trackPlayer6.Text = trackPlayer6.Text + TransitionList.Items.Count

                'Format du compteur des musiques
                TCount6.Text = ChordsDJList6.Items.Count

                'Voir si la musique est sélectionné sinon il sélectionne automatiquement le premier
                If ChordsDJList6.SelectedIndex() = "-1" Then ChordsDJList6.SelectedIndex() = "0"
            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''Piste DJ Selectionner MP3 clique 6
    Public Sub Selectlist6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectlist7.Click
        ' This handler serves Selectlist7 and deck 7. Its TransitionList handling matches deck 6
        ' above: cleared only before the append dialog.
        Try

            'Charger chanson playliste DJ on empêche qu'il ajoute a la liste déjà présente.
            If ChordsDJList7.Items.Count = 0 Then

                Try
                    'Sélection Multiple
                    OpenFileDialog7.Multiselect = True

                    If OpenFileDialog7.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog7.Reset()
                        Exit Sub
                    End If

                    Dim file As String
                    For Each file In OpenFileDialog7.FileNames
                        'Ajouter a la valeur selectionner playlist DJ
                        ChordsDJList7.Items.Add(file)

                    Next

                    'Compteur de Track
                    trackPlayer7Notplay.Text = ChordsDJList7.Items.Count
                    trackPlayer7.Text = ChordsDJList7.Items.Count
                    trackPlayer7Played.Text = (0)

                    'Compteur de fade in
                    FadesInTime7.Text = (0)

                    'Format du compteur des musiques
                    TCount7.Text = ChordsDJList7.Items.Count

                    'Voir si la musique est sélectionné sinon il sélectionne automatiquement le premier
                    If ChordsDJList7.SelectedIndex() = "-1" Then ChordsDJList7.SelectedIndex() = "0"

                    Exit Sub

                Catch ex As Exception
                    Exit Sub
                End Try

            End If

            'Vider listbox2 de la playlist
            TransitionList.Items.Clear()

            Try
                'Sélection Multiple
                OpenFileDialog7.Multiselect = True

                If OpenFileDialog7.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog7.Reset()
                    Exit Sub
                End If

                Dim filelist As String
                For Each filelist In OpenFileDialog7.FileNames
                    'Ajouter a la liste 7
                    ChordsDJList7.Items.Add(filelist)

                    'Ajouter a la listsbox les nouveaux fichiers pour les transitions
                    TransitionList.Items.Add(filelist)
                Next

                'Compteur Track No tplayed + listbox Transitions
                trackPlayer7Notplay.Text = trackPlayer7Notplay.Text + TransitionList.Items.Count

                ''Compteur tracks total + listbox Transitions

                trackPlayer7.Text = trackPlayer7.Text + TransitionList.Items.Count

                'Format du compteur des musiques
                TCount7.Text = ChordsDJList7.Items.Count

                'Voir si la musique est sélectionné sinon il sélectionne automatiquement le premier
                If ChordsDJList7.SelectedIndex() = "-1" Then ChordsDJList7.SelectedIndex() = "0"
            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try
    End Sub


    ''Piste DJ Selectionner MP3 clique 3 Joue la musique dans Media player 3
    Public Sub playselec3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec3.Click
        ' As with deck 2, an exception from player3() leaves cmplayer3 hidden and is swallowed.
        Try
            ' Ouverture du fichier audio.
            player3()


            ' Visibilité Media Player 3 on
            cmplayer3.Visible = True
        Catch
        End Try
    End Sub
#End Region

End Class
