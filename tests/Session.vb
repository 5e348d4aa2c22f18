''' <summary>
''' One run of the program for a test: a fresh working folder, a loopback server that answers the
''' update check (the program's WebClient reaches it as its proxy), and frmMain shown and pumped.
''' Every message box is recorded as "caption|text" and answered No, or OK where it only informs.
''' </summary>
Public Class Session
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Form As frmMain
    Private ReadOnly Server As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
    Private ReadOnly Closer As New Timer With {.Interval = 50}
    Private ReadOnly OldFolder As String = Environment.CurrentDirectory

    Public Sub New(ByVal onlineVersion As String, ByVal ParamArray setFolders() As String)
        For Each setFolder In setFolders
            WriteSet(Path.Combine(Folder, "Backups", setFolder))
        Next
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Server.Start()
        Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(onlineVersion))
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", CType(Server.LocalEndpoint, Net.IPEndPoint).Port)
        ' With no online version the server is closed, so the update check finds it unreachable.
        If onlineVersion Is Nothing Then Server.Stop()
        AddHandler Closer.Tick, AddressOf CloseMessageBoxes
        Closer.Start()
        Form = New frmMain()
        Form.Show()
        Pump(1000)
    End Sub

    ''' <summary>Writes a link set folder whose seven files hold their own file names.</summary>
    Public Shared Sub WriteSet(ByVal setFolder As String)
        Directory.CreateDirectory(setFolder)
        For Each name In {"campaign", "category", "title", "link", "website", "description", "fb thumbnail"}
            File.WriteAllText(Path.Combine(setFolder, name & ".txt"), name)
        Next
    End Sub

    Private Sub Serve(ByVal body As String)
        Try
            Do
                Using client = Server.AcceptTcpClient(), stream = client.GetStream()
                    stream.Read(New Byte(4095) {}, 0, 4096)
                    Dim reply = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & vbCrLf & body)
                    stream.Write(reply, 0, reply.Length)
                End Using
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(box.Text & "|" & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "No")
                If button Is Nothing Then button = box.Controls.OfType(Of Button)().First()
                button.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Lets the form's timers and message boxes run for the given time.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    Public Sub Click(ByVal name As String)
        Find(Of Button)(name).PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' Types an item's name into a dropdown a letter at a time, as the keyboard does. Under Mono a
    ''' pick from the list, or a whole name set at once, that matches the item already selected
    ''' raises no TextChanged.
    ''' </summary>
    Public Sub Pick(ByVal name As String, ByVal item As String)
        For length = 1 To item.Length
            Find(Of ComboBox)(name).Text = item.Substring(0, length)
        Next
        Pump(200)
    End Sub

    ''' <summary>The texts that a dropdown shows, sorted.</summary>
    Public Function Shown(ByVal name As String) As List(Of String)
        Dim box = Find(Of ComboBox)(name)
        Return box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)).OrderBy(Function(i) i).ToList()
    End Function

    Public Function Saved(ByVal setFolder As String, ByVal field As String) As String
        Return File.ReadAllText(Path.Combine(Folder, "Backups", setFolder, field & ".txt")).TrimEnd(ChrW(10))
    End Function

    Public Sub Type(ByVal name As String, ByVal value As String)
        Find(Of RichTextBox)(name).Text = value
        Pump(200)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        Form.Dispose()
        Server.Stop()
        Environment.CurrentDirectory = OldFolder
        Directory.Delete(Folder, True)
    End Sub

End Class
