' Handles a click that deletes the typed text as an entry from this form's list and from twenty
' lists on PlayerControl. Each list is first scanned for entries that contain the typed text,
' ignoring case, and the scan moves that list's SelectedIndex onto them. Each list then drops its
' selected entry only if that entry equals the typed text. PlayerControl.Timer365 is stopped for
' the whole search and removal and is started again after the quantity labels beside each list are
' refreshed. Option Compare Text makes every string = and <> in this file ignore case.
Option Compare Text

Partial Public Class Scan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound by Handles to DeleteLinks.Click, and neither sender nor e is read. anadirUnEnlace.Text
    ''' is read again at every test rather than held in a local, so all lists are searched with
    ''' whatever the box contains while the handler runs.
    ''' </summary>
    Private Sub DeleteLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteLinks.Click
        ' Any exception raised in this block goes to the empty Catch at the end and is dropped
        ' with no message. Lists handled before the failure keep their new selection or removal,
        ' and later lists are left untouched. Timer365.Start, the last statement of the Else
        ' branch, is then not reached.
        Try


            ' Only an exactly empty box is turned away. Nothing trims the text, so input made only
            ' of spaces passes and is searched for as typed.
            If anadirUnEnlace.Text = "" Then
                ' vbCr splits the English and Spanish lines of one message. On this path no list,
                ' label or timer is touched.
                MsgBox("Write a Url to Delete from the Exhibition." & vbCr & "Escribir la Dirección a Eliminar de la Exhibición.")
            Else

                ' Stopping Timer365 before any list is read keeps its ticks from running between
                ' the selection scans and the removals below. It is started again only after the
                ' counts are refreshed.
                PlayerControl.Timer365.Stop()
                ' Blocks the UI thread for 50 ms after the stop and before the first list is
                ' scanned. No window messages are processed during the pause.
                System.Threading.Thread.Sleep(50)
                ' Each list below gets its own pair: an upper row bound (Count - 1) and a String
                ' that holds the current entry. No pair is read outside its own loop.
                Dim xcount As Integer
                Dim strxcount As String


                Dim writecount As Integer
                Dim strWrite As String
                Dim loadcount As Integer
                Dim strLoadr As String

                Dim databasecount As Integer
                Dim strDatabase As String
                Dim visitedcount As Integer
                Dim strVisited As String
                Dim accesscount As Integer
                Dim strAccess As String
                Dim sendcount As Integer
                Dim strsend As String
                Dim sendAcount As Integer
                Dim strsendA As String
                Dim sendBcount As Integer
                Dim strsendB As String
                Dim sendCcount As Integer
                Dim strsendC As String
                Dim sendicount As Integer
                Dim strsendi As String
                Dim sendJcount As Integer
                Dim strsendJ As String
                Dim sendKcount As Integer
                Dim strsendK As String
                Dim sendLcount As Integer
                Dim strsendL As String
                Dim sendMcount As Integer
                Dim strsendM As String
                Dim sendNcount As Integer
                Dim strsendN As String
                Dim sendOcount As Integer
                Dim strsendO As String
                Dim sendPcount As Integer
                Dim strsendP As String
                Dim sendQcount As Integer
                Dim strsendQ As String
                Dim sendRcount As Integer
                Dim strsendR As String
                Dim sendScount As Integer
                Dim strsendS As String

                ' For an empty list the bound is -1, so the For body never runs and the list's
                ' selection stays as it was. This form's list is scanned first here but is removed
                ' from last, after every PlayerControl list.
                xcount = TransferGroupBox.Items.Count - 1
                Dim rowr6 As Integer = 0
                ' The loop covers rows 0 through Count - 1 as they stood when xcount was taken.
                ' Nothing is added or removed during any scan, so that bound stays valid for every
                ' pass.
                For rowr6 = 0 To xcount

                    ' Items.Item returns Object, and assigning it to a String converts it. An
                    ' entry that cannot become a String raises an exception that ends the click in
                    ' the empty Catch.
                    strxcount = TransferGroupBox.Items.Item(rowr6)


                    ' InStr returns the 1-based position of the typed text, or 0, and AndAlso
                    ' treats any nonzero position as True. SelectedItem is read again on each
                    ' pass, so the test sees what earlier rows selected. With entries "abc/1",
                    ' "ABC", "abc/2" and typed "abc": row 0 selects index 0. Row 1 finds "abc/1"
                    ' <> "abc" and selects index 1. Row 2 finds "ABC" equal to "abc" and leaves
                    ' index 1, so "ABC" is the entry removed below.
                    If InStr(strxcount.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(TransferGroupBox.SelectedItem) <> anadirUnEnlace.Text Then
                        ' IndexOf returns the first entry equal to this one, so with duplicates
                        ' the first copy is selected rather than row rowr6. Each later match
                        ' overwrites SelectedIndex unless an entry equal to the typed text is
                        ' already selected, which then stays selected when the loop ends.
                        TransferGroupBox.SelectedIndex = TransferGroupBox.Items.IndexOf(strxcount)
                    End If

                Next

                ' SenderListBox and the nineteen SenderGroupBox lists after it each repeat the
                ' scan above on a PlayerControl list. A change to the matching rule has to be made
                ' in all twenty-one loops to keep them alike.
                writecount = PlayerControl.SenderListBox.Items.Count - 1

                Dim rowr0 As Integer = 0
                For rowr0 = 0 To writecount

                    strWrite = PlayerControl.SenderListBox.Items.Item(rowr0)


                    ' Setting SelectedIndex raises the list's SelectedIndexChanged event whenever
                    ' the index actually changes. Any handler PlayerControl attaches to it can
                    ' therefore run several times during one scan, once per move.
                    If InStr(strWrite.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderListBox.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderListBox.SelectedIndex = PlayerControl.SenderListBox.Items.IndexOf(strWrite)
                    End If

                Next


                ' Each loop reads and sets only its own list's selection, so the order in which
                ' the lists are scanned does not change which entries end up selected.
                loadcount = PlayerControl.SenderGroupBoxA.Items.Count - 1

                Dim rowr As Integer = 0
                For rowr = 0 To loadcount

                    strLoadr = PlayerControl.SenderGroupBoxA.Items.Item(rowr)


                    If InStr(strLoadr.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxA.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxA.SelectedIndex = PlayerControl.SenderGroupBoxA.Items.IndexOf(strLoadr)
                    End If

                Next



                databasecount = PlayerControl.SenderGroupBoxb.Items.Count - 1
                Dim rowr1 As Integer = 0
                ' Every row costs one containment test, and every match adds an IndexOf search
                ' from the top of the list. A list of 1000 entries that all contain the text takes
                ' up to about 500,000 equality checks in this loop.
                For rowr1 = 0 To databasecount

                    strDatabase = PlayerControl.SenderGroupBoxb.Items.Item(rowr1)
                    ' ToLower on the entry and CompareMethod.Text both make the containment test
                    ' ignore case, so an entry "Site/ABC" matches typed "abc".
                    If InStr(strDatabase.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxb.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxb.SelectedIndex = PlayerControl.SenderGroupBoxb.Items.IndexOf(strDatabase)
                    End If

                Next

                visitedcount = PlayerControl.SenderGroupBoxc.Items.Count - 1
                Dim rowr3 As Integer = 0
                For rowr3 = 0 To visitedcount

                    strVisited = PlayerControl.SenderGroupBoxc.Items.Item(rowr3)
                    If InStr(strVisited.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxc.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxc.SelectedIndex = PlayerControl.SenderGroupBoxc.Items.IndexOf(strVisited)
                    End If


                Next

                accesscount = PlayerControl.SenderGroupBoxd.Items.Count - 1
                Dim rowr4 As Integer = 0
                For rowr4 = 0 To accesscount

                    strAccess = PlayerControl.SenderGroupBoxd.Items.Item(rowr4)
                    If InStr(strAccess.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxd.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxd.SelectedIndex = PlayerControl.SenderGroupBoxd.Items.IndexOf(strAccess)
                    End If


                Next

                sendAcount = PlayerControl.SenderGroupBoxE.Items.Count - 1
                Dim rowr7 As Integer = 0
                For rowr7 = 0 To sendAcount

                    strsendA = PlayerControl.SenderGroupBoxE.Items.Item(rowr7)
                    ' When nothing is selected, CStr(SelectedItem) yields Nothing, and VB string
                    ' comparison treats Nothing as empty. With no selection, the first entry that
                    ' contains the text is therefore always selected.
                    If InStr(strsendA.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxE.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxE.SelectedIndex = PlayerControl.SenderGroupBoxE.Items.IndexOf(strsendA)
                    End If


                Next

                sendBcount = PlayerControl.SenderGroupBoxF.Items.Count - 1
                Dim rowr8 As Integer = 0
                For rowr8 = 0 To sendBcount

                    strsendB = PlayerControl.SenderGroupBoxF.Items.Item(rowr8)
                    If InStr(strsendB.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxF.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxF.SelectedIndex = PlayerControl.SenderGroupBoxF.Items.IndexOf(strsendB)
                    End If


                Next

                sendCcount = PlayerControl.SenderGroupBoxG.Items.Count - 1
                Dim rowr9 As Integer = 0
                For rowr9 = 0 To sendCcount

                    strsendC = PlayerControl.SenderGroupBoxG.Items.Item(rowr9)
                    If InStr(strsendC.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxG.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxG.SelectedIndex = PlayerControl.SenderGroupBoxG.Items.IndexOf(strsendC)
                    End If


                Next

                sendcount = PlayerControl.SenderGroupBoxH.Items.Count - 1

                Dim rowr5 As Integer = 0
                For rowr5 = 0 To sendcount

                    strsend = PlayerControl.SenderGroupBoxH.Items.Item(rowr5)
                    ' A short text hops the selection through every containing entry until an
                    ' equal one holds it. With entries "bar", "car", "a" and typed "a", rows 0, 1
                    ' and 2 select indexes 0, 1 and 2, and only "a" is removed below.
                    If InStr(strsend.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxH.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxH.SelectedIndex = PlayerControl.SenderGroupBoxH.Items.IndexOf(strsend)
                    End If


                Next

                sendicount = PlayerControl.SenderGroupBoxi.Items.Count - 1
                Dim rowr13 As Integer = 0
                For rowr13 = 0 To sendicount

                    strsendi = PlayerControl.SenderGroupBoxi.Items.Item(rowr13)
                    If InStr(strsendi.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxi.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxi.SelectedIndex = PlayerControl.SenderGroupBoxi.Items.IndexOf(strsendi)
                    End If


                Next

                sendJcount = PlayerControl.SenderGroupBoxj.Items.Count - 1

                Dim rowr10 As Integer = 0
                For rowr10 = 0 To sendJcount

                    strsendJ = PlayerControl.SenderGroupBoxj.Items.Item(rowr10)
                    If InStr(strsendJ.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxj.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxj.SelectedIndex = PlayerControl.SenderGroupBoxj.Items.IndexOf(strsendJ)
                    End If


                Next

                sendKcount = PlayerControl.SenderGroupBoxk.Items.Count - 1
                Dim rowr11 As Integer = 0
                For rowr11 = 0 To sendKcount

                    strsendK = PlayerControl.SenderGroupBoxk.Items.Item(rowr11)
                    If InStr(strsendK.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxk.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxk.SelectedIndex = PlayerControl.SenderGroupBoxk.Items.IndexOf(strsendK)
                    End If


                Next

                sendLcount = PlayerControl.SenderGroupBoxl.Items.Count - 1
                Dim rowr16 As Integer = 0
                For rowr16 = 0 To sendLcount

                    strsendL = PlayerControl.SenderGroupBoxl.Items.Item(rowr16)
                    If InStr(strsendL.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxl.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxl.SelectedIndex = PlayerControl.SenderGroupBoxl.Items.IndexOf(strsendL)
                    End If


                Next

                sendMcount = PlayerControl.SenderGroupBoxm.Items.Count - 1
                Dim rowr14 As Integer = 0
                For rowr14 = 0 To sendMcount

                    strsendM = PlayerControl.SenderGroupBoxm.Items.Item(rowr14)
                    If InStr(strsendM.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxm.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxm.SelectedIndex = PlayerControl.SenderGroupBoxm.Items.IndexOf(strsendM)
                    End If


                Next

                sendNcount = PlayerControl.SenderGroupBoxn.Items.Count - 1
                Dim rowr17 As Integer = 0
                For rowr17 = 0 To sendNcount

                    strsendN = PlayerControl.SenderGroupBoxn.Items.Item(rowr17)
                    If InStr(strsendN.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxn.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxn.SelectedIndex = PlayerControl.SenderGroupBoxn.Items.IndexOf(strsendN)
                    End If


                Next

                sendOcount = PlayerControl.SenderGroupBoxo.Items.Count - 1
                Dim rowr12 As Integer = 0
                For rowr12 = 0 To sendOcount

                    strsendO = PlayerControl.SenderGroupBoxo.Items.Item(rowr12)
                    If InStr(strsendO.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxo.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxo.SelectedIndex = PlayerControl.SenderGroupBoxo.Items.IndexOf(strsendO)
                    End If


                Next


                sendPcount = PlayerControl.SenderGroupBoxp.Items.Count - 1
                Dim rowr18 As Integer = 0
                For rowr18 = 0 To sendPcount

                    strsendP = PlayerControl.SenderGroupBoxp.Items.Item(rowr18)
                    If InStr(strsendP.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxp.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxp.SelectedIndex = PlayerControl.SenderGroupBoxp.Items.IndexOf(strsendP)
                    End If


                Next

                sendQcount = PlayerControl.SenderGroupBoxq.Items.Count - 1
                Dim rowr15 As Integer = 0
                For rowr15 = 0 To sendQcount

                    strsendQ = PlayerControl.SenderGroupBoxq.Items.Item(rowr15)
                    If InStr(strsendQ.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxq.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxq.SelectedIndex = PlayerControl.SenderGroupBoxq.Items.IndexOf(strsendQ)
                    End If


                Next

                sendRcount = PlayerControl.SenderGroupBoxr.Items.Count - 1
                Dim rowr19 As Integer = 0
                For rowr19 = 0 To sendRcount

                    strsendR = PlayerControl.SenderGroupBoxr.Items.Item(rowr19)
                    If InStr(strsendR.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxr.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxr.SelectedIndex = PlayerControl.SenderGroupBoxr.Items.IndexOf(strsendR)
                    End If


                Next

                sendScount = PlayerControl.SenderGroupBoxs.Items.Count - 1

                Dim rowr20 As Integer = 0
                For rowr20 = 0 To sendScount

                    strsendS = PlayerControl.SenderGroupBoxs.Items.Item(rowr20)
                    If InStr(strsendS.ToLower, anadirUnEnlace.Text.ToString(), CompareMethod.Text) AndAlso CStr(PlayerControl.SenderGroupBoxs.SelectedItem) <> anadirUnEnlace.Text Then
                        PlayerControl.SenderGroupBoxs.SelectedIndex = PlayerControl.SenderGroupBoxs.Items.IndexOf(strsendS)
                    End If


                Next
                ' Removal needs the selected entry to equal the typed text, ignoring case under
                ' Option Compare Text. A substring hit alone is not enough. An entry equal to the
                ' typed text keeps the selection once found, but if only longer entries match, such
                ' as "abc/1" for typed "abc", one stays selected and this list loses nothing. A
                ' selection left from before the click also stays unless it equals the typed text.
                If PlayerControl.SenderListBox.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    ' Items.Remove drops the first entry equal to the selected object, the same
                    ' copy IndexOf picked. With two equal copies, one click removes only one of
                    ' them, and a second click is needed for the other.
                    PlayerControl.SenderListBox.Items.Remove(PlayerControl.SenderListBox.SelectedItem)
                End If

                ' Each list is tested on its own. A list whose selection does not equal the typed
                ' text keeps all its entries, while other lists in the same click still lose
                ' theirs.
                If PlayerControl.SenderGroupBoxA.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxA.Items.Remove(PlayerControl.SenderGroupBoxA.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxb.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxb.Items.Remove(PlayerControl.SenderGroupBoxb.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxc.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxc.Items.Remove(PlayerControl.SenderGroupBoxc.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxd.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxd.Items.Remove(PlayerControl.SenderGroupBoxd.SelectedItem)
                End If


                If PlayerControl.SenderGroupBoxE.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxE.Items.Remove(PlayerControl.SenderGroupBoxE.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxF.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxF.Items.Remove(PlayerControl.SenderGroupBoxF.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxG.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxG.Items.Remove(PlayerControl.SenderGroupBoxG.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxH.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxH.Items.Remove(PlayerControl.SenderGroupBoxH.SelectedItem)
                End If


                If PlayerControl.SenderGroupBoxi.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxi.Items.Remove(PlayerControl.SenderGroupBoxi.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxj.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxj.Items.Remove(PlayerControl.SenderGroupBoxj.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxk.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxk.Items.Remove(PlayerControl.SenderGroupBoxk.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxl.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxl.Items.Remove(PlayerControl.SenderGroupBoxl.SelectedItem)
                End If


                If PlayerControl.SenderGroupBoxm.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxm.Items.Remove(PlayerControl.SenderGroupBoxm.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxn.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxn.Items.Remove(PlayerControl.SenderGroupBoxn.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxo.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxo.Items.Remove(PlayerControl.SenderGroupBoxo.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxp.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxp.Items.Remove(PlayerControl.SenderGroupBoxp.SelectedItem)
                End If


                If PlayerControl.SenderGroupBoxq.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxq.Items.Remove(PlayerControl.SenderGroupBoxq.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxr.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxr.Items.Remove(PlayerControl.SenderGroupBoxr.SelectedItem)
                End If

                If PlayerControl.SenderGroupBoxs.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    PlayerControl.SenderGroupBoxs.Items.Remove(PlayerControl.SenderGroupBoxs.SelectedItem)
                End If


                ' This form's list goes through the same equality test last, after every
                ' PlayerControl list has been handled.
                If TransferGroupBox.SelectedItem = anadirUnEnlace.Text.ToString() Then

                    TransferGroupBox.Items.Remove(TransferGroupBox.SelectedItem)
                End If

                ' The labels are refreshed after all removals, so each one shows its list's count
                ' after this click, including lists that lost nothing. The Integer count becomes
                ' its decimal text, so 12 becomes "12". PiclistboxLbQty1 goes with SenderListBox,
                ' and each lettered label goes with the SenderGroupBox of the same letter.
                PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count
                PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
                PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
                PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
                PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
                PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
                PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
                PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
                PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
                PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
                PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
                PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
                PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
                PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
                PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
                PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
                PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
                PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
                PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
                PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


                ' The label on this form shows the count of this form's list, set after that
                ' list's removal above.
                TransferPiclistboxLbQty.Text = TransferGroupBox.Items.Count
                ' Timer365 restarts here only when the branch runs to its end. An early exception
                ' leaves it stopped, as noted at the Try.
                PlayerControl.Timer365.Start()
            End If


        Catch


        End Try

    End Sub
End Class
