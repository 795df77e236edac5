' Fills one main list and nineteen group lists on PlayerControl from plain-text files fetched over
' HTTP, then writes each list's item count into its paired label. One method does all of it in
' twenty near-identical blocks that run in a fixed order. Each block reads its response line by
' line, trims each line and appends it to its list, optionally dropping lines left empty. A block
' that throws appends one fallback entry and the next block still runs. The counters are set last,
' so they show the totals after every fetch.
Option Compare Text

Imports System
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.IO
Imports AxWMPLib
Imports System.Security
Imports System.Net
Imports System.Drawing.Drawing2D
Imports System.Media
Imports WMPLib

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Runs twenty fetch blocks one after another, then refreshes the counters. The unlabeled first
    ''' block fills SenderListBox, and blocks headed GROUP A through GROUP S fill SenderGroupBoxA
    ''' through SenderGroupBoxs. skipBlankLines defaults to False, so by default blank lines become
    ''' empty list entries. The method returns nothing; its only results are the added items and the
    ''' label texts. Nothing here clears any list, so calling it twice appends every entry again and
    ''' the counters grow to match.
    ''' </summary>
    Public Sub ReturnTextFromURLCat6(url As String, Optional skipBlankLines As Boolean = False)

        ' Each block has its own Try, so a failure here cannot stop the group blocks below it from
        ' running.
        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6LINKS.txt")

            ' GetResponse blocks the calling thread until the server answers, and it throws a
            ' WebException for a failed connection or a non-success HTTP status. An
            ' InvalidCastException from the DirectCast would land in the same Catch.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                ' The three nested Using blocks dispose the reader, then the stream, then the
                ' response, even when an exception leaves the loop early. That closes the
                ' connection before the Catch adds its fallback entry.
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        ' EndOfStream is True once the stream is exhausted. An empty file therefore
                        ' adds nothing and gets no fallback entry, so its label shows 0.
                        While Not oReader.EndOfStream
                            ' Because EndOfStream is tested first, ReadLine never returns Nothing
                            ' here and Trim always has a string to work on. Trim strips leading
                            ' and trailing whitespace, so a line holding only spaces or tabs
                            ' becomes empty.
                            Dim line As String = oReader.ReadLine.Trim

                            ' Example: a raw line of three spaces trims to empty. With
                            ' skipBlankLines True it is dropped. With False it is added as an
                            ' empty entry and counted in the label.
                            If skipBlankLines Then
                                ' Option Compare Text at the top of the file makes this <> a text
                                ' comparison. Against an empty string that gives the same answer
                                ' as a binary comparison, because only a zero-length line matches.
                                If line <> [String].Empty Then PlayerControl.SenderListBox.Items.Add(line)
                            Else
                                ' Lines are added in file order with no duplicate check, so a line
                                ' repeated in the file appears twice in the list.
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' This fallback is appended after any lines already added before the failure. Example:
            ' three lines are read and then the stream fails. The list ends with those three lines
            ' plus this entry, and the label shows 4. A request that fails outright leaves just
            ' this one entry, so the label shows 1.
            PlayerControl.SenderListBox.Items.Add("linkcatalog.example")

        End Try


        'GROUP A

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6bLINKS.txt")

            ' The file letter runs one ahead of the group header letter. GROUP A reads the file
            ' with suffix b, GROUP B reads suffix c, and so on up to GROUP S, which reads suffix
            ' t.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        ' This loop is a copy of the one in the first block with only the target
                        ' list changed. A change to trimming or filtering has to be made in all
                        ' twenty blocks or the lists will behave differently.
                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxA.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxA.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' As in every block, the fallback entry is the same text for every list, so it can't
            ' tell which list's fetch failed.
            PlayerControl.SenderGroupBoxA.Items.Add("linkcatalog.example")

        End Try

        'GROUP B

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6cLINKS.txt")

            ' Each block opens a fresh request and waits for it to finish before the next one
            ' starts. The total time of the method is therefore the sum of twenty round trips, and
            ' one slow server delays every list after it.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                ' The casing of these control names varies from block to block
                                ' (SenderGroupBoxb here, SenderGroupBoxA and SenderGroupBoxE
                                ' elsewhere). Visual Basic identifiers are not case-sensitive, so
                                ' the casing does not change which control is used.
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxb.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxb.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxb.Items.Add("linkcatalog.example")

        End Try

        'GROUP C

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6dLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxc.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxc.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxc.Items.Add("linkcatalog.example")

        End Try


        'GROUP D

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6eLINKS.txt")

            ' Example of the mapping: GROUP D requests the file with suffix e and fills
            ' SenderGroupBoxd, whose count goes to PiclistboxLbQtyd below.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxd.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxd.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' A failure here affects only SenderGroupBoxd. Lists filled by earlier blocks keep
            ' their entries, and later blocks still run.
            PlayerControl.SenderGroupBoxd.Items.Add("linkcatalog.example")

        End Try


        'GROUP E

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6fLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxE.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxE.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxE.Items.Add("linkcatalog.example")

        End Try



        'GROUP F

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6gLINKS.txt")

            ' With skipBlankLines True, a file made only of blank lines leaves this list empty
            ' with no fallback, just like an empty file. Only an exception produces the fallback
            ' entry.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxF.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxF.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxF.Items.Add("linkcatalog.example")

        End Try

        'GROUP G

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6hLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxG.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxG.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxG.Items.Add("linkcatalog.example")

        End Try


        'GROUP H

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6iLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxH.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxH.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxH.Items.Add("linkcatalog.example")

        End Try

        'GROUP I

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6jLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxi.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxi.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxi.Items.Add("linkcatalog.example")

        End Try


        'GROUP J

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6kLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxj.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxj.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxj.Items.Add("linkcatalog.example")

        End Try


        'GROUP K

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6lLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxk.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxk.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Because lists are only appended to, a second call that fails here adds a second
            ' fallback entry after the first call's contents.
            PlayerControl.SenderGroupBoxk.Items.Add("linkcatalog.example")

        End Try

        'GROUP L

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6mLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxl.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxl.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxl.Items.Add("linkcatalog.example")

        End Try


        'GROUP M

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6nLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxm.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxm.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxm.Items.Add("linkcatalog.example")

        End Try


        'GROUP N

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6oLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxn.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxn.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxn.Items.Add("linkcatalog.example")

        End Try


        'GROUP O

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6pLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxo.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxo.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxo.Items.Add("linkcatalog.example")

        End Try


        'GROUP P

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6qLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxp.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxp.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxp.Items.Add("linkcatalog.example")

        End Try


        'GROUP Q

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6rLINKS.txt")

            ' The label PiclistboxLbQtyq at the end reads this list, so the label letter matches
            ' the control letter, not the file letter.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxq.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxq.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxq.Items.Add("linkcatalog.example")

        End Try


        'GROUP R

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6sLINKS.txt")

            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxr.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxr.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            PlayerControl.SenderGroupBoxr.Items.Add("linkcatalog.example")

        End Try


        'GROUP S

        Try
            ' Get a line-by-line listing from a text file at url. Place each line that's retrieved into a ListBox.
            Dim oRequest As WebRequest = WebRequest.Create("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6tLINKS.txt")

            ' This last group block reads the file with suffix t into SenderGroupBoxs. No later
            ' block runs, so after its Try ends the counters reflect every list.
            Using oResponse As HttpWebResponse = DirectCast(oRequest.GetResponse(), HttpWebResponse)
                Using oStream As Stream = oResponse.GetResponseStream
                    Using oReader As New StreamReader(oStream)

                        While Not oReader.EndOfStream
                            Dim line As String = oReader.ReadLine.Trim

                            If skipBlankLines Then
                                If line <> [String].Empty Then PlayerControl.SenderGroupBoxs.Items.Add(line)
                            Else
                                PlayerControl.SenderGroupBoxs.Items.Add(line)
                            End If

                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' After this Catch, control always reaches the counter updates below, whether or not
            ' any fetch succeeded.
            PlayerControl.SenderGroupBoxs.Items.Add("linkcatalog.example")


        End Try

        ''''''Update categorray listbox counters'''''
        Scan.TransferPiclistboxLbQty.Text = Scan.TransferGroupBox.Items.Count
        ' Items.Count is an Integer assigned to a String property, which relies on Visual Basic's
        ' implicit conversion. For example, 12 becomes the text 12. The count includes empty
        ' entries and fallback entries, not just real lines. The Scan counter just above reads
        ' TransferGroupBox, which this method never adds to, so its value only reflects what other
        ' code put there.
        PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
        ' Each label is set once, after its list's block has finished. Progress is not shown while
        ' the fetches run.
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        ' The label ends in lowercase e and the list in capital E. Case-insensitive names make
        ' them a matching pair.
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        ' Each counter reads only its own list, so a label can be 1 because of a fallback entry
        ' while its neighbours show real totals.
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        ' These assignments are independent of one another, so their order does not matter. They
        ' do have to come after all the fetch blocks.
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        ' This last counter pairs with the GROUP S list. Adding a new group means adding both a
        ' fetch block above and a counter line here.
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count

    End Sub

End Class
