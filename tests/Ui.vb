Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

' Runs every test body on one UI thread, as the program runs on one, so that the forms'
' default instances (My.Forms, kept per thread) are shared between tests as in the program.
' The working folder is a scratch folder: the program writes C:\CmMusic, C:\CmFiles... there.
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Public ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), "pelnelia-tests-" & Process.GetCurrentProcess().Id)

    Public Sub Run(ByVal body As Action)
        SyncLock Work
            If UiThread Is Nothing Then
                Directory.CreateDirectory(Scratch)
                Environment.CurrentDirectory = Scratch
                UiThread = New Thread(AddressOf Loop_) With {.IsBackground = True}
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            ' A test that hangs the UI thread fails the run instead of holding it forever.
            If Not done.Wait(TimeSpan.FromMinutes(3)) Then Environment.FailFast("A test hung the UI thread.")
        End Using
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure)
    End Sub

    ' Modal windows of Windows Forms itself (message boxes, file, colour and font dialogs) are
    ' answered by a timer that runs inside their modal loop: each gets Answer and its texts are
    ' kept in Shown, so a test can see what the program said.
    Public Answer As DialogResult = DialogResult.OK
    Public ReadOnly Shown As New List(Of String)

    ' A file dialog takes the next name queued here (several files as "a" "b") as a person does:
    ' typed in its file name box and its Open/Save button pressed. Closed with a result, Mono's
    ' file dialog answers Cancel.
    Public ReadOnly Files As New Queue(Of String)
    ' Mono's file dialog lists its folder (icons, thumbnails) on another thread, and closing it
    ' before that is done can deadlock; it is answered a second after it opened.
    Private ReadOnly Opened As New Dictionary(Of Form, Date)

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Const Hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.GetType().Assembly Is GetType(Form).Assembly Then
                Dim text = f.GetType().GetField("msgbox_text", Hidden)
                Dim owner = f.GetType().GetField("owner", Hidden)
                Dim dialog = TryCast(owner?.GetValue(f), FileDialog)
                If dialog IsNot Nothing Then
                    If Not Opened.ContainsKey(f) Then Opened(f) = Date.Now
                    If Date.Now - Opened(f) < TimeSpan.FromSeconds(1) Then Continue For
                    Opened.Remove(f)
                End If
                Shown.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                If dialog IsNot Nothing AndAlso Files.Count > 0 Then
                    CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = Files.Dequeue()
                    CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
                Else
                    f.DialogResult = Answer
                End If
            End If
        Next
    End Sub

    Private Sub Loop_()
        Dim answerer As New System.Windows.Forms.Timer With {.Interval = 200, .Enabled = True}
        AddHandler answerer.Tick, AddressOf Answerer_Tick
        For Each item In Work.GetConsumingEnumerable()
            item()
            Application.DoEvents()
        Next
    End Sub

    ' Raises an event of a control or component the way Windows Forms does, through its
    ' protected On<Event> method (OnClick, OnTick, OnFileOk, OnDoubleClick...).
    Public Sub Raise(ByVal target As Object, ByVal eventName As String, Optional ByVal e As EventArgs = Nothing)
        Dim m = target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        If e Is Nothing Then
            Dim pt = m.GetParameters()(0).ParameterType
            e = If(pt Is GetType(EventArgs), EventArgs.Empty, CType(Activator.CreateInstance(pt, True), EventArgs))
        End If
        m.Invoke(target, New Object() {e})
        Application.DoEvents()
    End Sub

    ' The user's Music and Desktop folders, in the scratch folder (Mono reads them from XDG_*_DIR).
    Public Sub UserFolders()
        For Each pair In {({"XDG_MUSIC_DIR", "Music"}), ({"XDG_DESKTOP_DIR", "Desktop"})}
            Environment.SetEnvironmentVariable(pair(0), Directory.CreateDirectory(Path.Combine(Scratch, pair(1))).FullName)
        Next
    End Sub

    ' A scratch file with the given lines, under the scratch folder.
    Public Function MakeFile(ByVal name As String, Optional ByVal content As String = "x") As String
        Dim p = Path.Combine(Scratch, name)
        Directory.CreateDirectory(Path.GetDirectoryName(p))
        File.WriteAllText(p, content)
        Return p
    End Function
End Module
