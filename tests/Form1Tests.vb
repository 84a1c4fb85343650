Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests in this class change process-wide state (the SKUMODELS_UPDATE_SERVER environment variable,
''' Environment.CurrentDirectory and Application.OpenForms), so they can only pass one at a time,
''' which the assembly attribute above enforces.
''' </summary>
Public Class Form1Tests

    ' Runs a click or a Show, and closes each message box it opens; returns their texts.
    Private Shared Function Messages(ByVal action As Action) As List(Of String)
        ' Texts are added in the order the Tick handler finds the boxes, so a test can compare the
        ' whole sequence.
        Dim texts As New List(Of String)
        ' This is a Windows Forms timer, so Tick runs on the UI thread whenever messages are
        ' pumped, including inside the modal loop of an open message box; that is how a box opened
        ' by action gets closed while action is still blocked.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' ToList copies the open forms first, because Close removes the box from
                    ' Application.OpenForms and would break an enumeration over the live
                    ' collection.
                    For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If box.GetType().Name = "MessageBoxForm" Then
                            texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                            box.Close()
                        End If
                    Next
                End Sub
            ' The timer must start before action runs, since a modal box blocks until closed; the
            ' Using disposes the timer once action returns, so boxes opened afterwards are not
            ' caught.
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ' Serves body once on a loopback port and points SKUMODELS_UPDATE_SERVER at it.
    Private Shared Sub ServeUpdate(ByVal body As String)
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Environment.SetEnvironmentVariable("SKUMODELS_UPDATE_SERVER", "http://" & listener.LocalEndpoint.ToString() & "/")
        ' The server runs on a background task so the test can go on to create and show the form,
        ' which makes the request.
        Threading.Tasks.Task.Run(
            Sub()
                Using client = listener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream)
                    ' Request lines are skipped up to the blank line ending the headers; in VB a
                    ' Nothing from end of stream also compares equal to "", so a closed connection
                    ' ends the loop too.
                    Do While reader.ReadLine() <> ""
                    Loop
                    Dim reply = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & vbCrLf & body)
                    stream.Write(reply, 0, reply.Length)
                End Using
                ' Only one connection is ever accepted, so a second request to this URL finds
                ' nothing listening.
                listener.Stop()
            End Sub)
    End Sub

    <Fact>
    Public Sub StartWithCurrentReleaseOpensTheWindowQuietly()
        ' Form1 reads its own ProductVersion, the release 2.0.0.0; the test's would be the test assembly's.
        ServeUpdate("Releases: 1.0 2.0.0.0 (current)")
        Using form As New SKUModels.Form1()
            Assert.Empty(Messages(AddressOf form.Show))
            Assert.True(form.Visible)
            Assert.False(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithOutdatedReleaseAnnouncesTheDownload()
        ServeUpdate("0.0.0.1")
        Using form As New SKUModels.Form1()
            Dim texts = Messages(
                Sub()
                    Try
                        form.Show()
                    Catch ex As ComponentModel.Win32Exception
                        ' Mono cannot hand a URL to a browser (shared/NOTES.md).
                    End Try
                End Sub)
            ' Exactly one box must appear, and its text is compared verbatim against Form1's
            ' string.
            Assert.Equal({"New version avaible, starting download"}, texts)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithUnreachableServerOpensTheWindowWithoutTheCheck()
        ' The port is reserved and then released, so the URL points at a loopback port with no
        ' listener and the connection is refused.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim closed = "http://" & listener.LocalEndpoint.ToString() & "/"
        listener.Stop()
        Environment.SetEnvironmentVariable("SKUMODELS_UPDATE_SERVER", closed)
        Using form As New SKUModels.Form1()
            Assert.Empty(Messages(AddressOf form.Show))
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ModelItemsShowTheirFlashAndFirmware()
        Using form As New SKUModels.Form1()
            Dim cases = New Dictionary(Of ToolStripMenuItem, String) From {
                {form.CECHDxxToolStripMenuItem, "                                          sku never released"},
                {form.CECH25xxBToolStripMenuItem1, "               1x 16MB NOR | Min Downgradable : 3.40 OR 3.50"},
                {form.CECH25xxAToolStripMenuItem2, "               1x 16MB NOR | Min Downgradable : 3.50"},
                {form.CECH30xxBToolStripMenuItem, "               1x 16MB NOR | Min Downgradable : 3.60"},
                {form.CECH40xxAToolStripMenuItem, "               16GB EMMC NOR | Min Downgradable : 4.25"}}
            For Each pair In cases
                ' PerformClick runs the Click handler synchronously, and each click overwrites
                ' TextBox1, so every expectation is checked against its own item's output, leading
                ' spaces included.
                pair.Key.PerformClick()
                Assert.Equal(pair.Value, form.TextBox1.Text)
            Next
        End Using
    End Sub

    ' Clicks an Extract item from another current folder, over a longer file already in the program's folder.
    Private Shared Sub AssertExtracts(ByVal item As Func(Of SKUModels.Form1, ToolStripMenuItem), ByVal name As String, ByVal resource As Byte(), ByVal message As String)
        ' The target sits in the program's folder, not the current directory, which is moved
        ' elsewhere below.
        Dim target = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
        Dim elsewhere = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim before = Environment.CurrentDirectory
        ' VB array bounds are inclusive, so this writes resource.Length + 100 zero bytes; a
        ' 10-byte resource gives a 110-byte file, and the later equality only holds if extraction
        ' replaces the whole file rather than overwriting its start.
        File.WriteAllBytes(target, New Byte(resource.Length + 99) {})
        Environment.CurrentDirectory = elsewhere
        Try
            Using form As New SKUModels.Form1()
                ' item(form) is evaluated when the delegate is made, so the click goes to that
                ' form's menu item.
                Assert.Equal({message}, Messages(AddressOf item(form).PerformClick))
            End Using
            Assert.Equal(resource, File.ReadAllBytes(target))
            ' An empty temporary folder shows that nothing was written to a path relative to the
            ' current directory.
            Assert.Empty(Directory.GetFiles(elsewhere))
        Finally
            ' The current directory is restored and the temporary folder removed even when an
            ' assertion fails; the extracted target file is left in place.
            Environment.CurrentDirectory = before
            Directory.Delete(elsewhere, True)
        End Try
    End Sub

    <Fact>
    Public Sub MinVerChkExtractWritesThePackageIntoTheProgramFolder()
        AssertExtracts(Function(form) form.ExtractToMyFolderToolStripMenuItem, "PS3UPDAT.PUP", SKUModels.My.Resources.PS3UPDAT,
                       "MinVerChk has been extracted to the folder with this application inside.")
    End Sub

    <Fact>
    Public Sub E3FlasherExtractWritesUpdateBinIntoTheProgramFolder()
        AssertExtracts(Function(form) form.ExtractToolStripMenuItem, "update.bin", SKUModels.My.Resources.update,
                       "update.bin has been extracted to the folder with this application inside.")
    End Sub

    <Fact>
    Public Sub MessageItemsShowTheirOwnText()
        Using form As New SKUModels.Form1()
            Dim cases = New Dictionary(Of ToolStripMenuItem, String) From {
                {form.InformationMinVerChkToolStripMenuItem, "Insert USB-Stick, Create a folder called PS3 inside the folder PS3 create a folder UPDATE and put PS3UPDAT.PUP inside, then go to your ps3 and update via mediastorage and you should see your min-downgrade version"},
                {form.InfoToolStripMenuItem, "You can update your E3 Flasher via SD or USB(wired connection with your computer)"},
                {form.ToolStripMenuItem2, "Failed to initialize TF card - SD card not seated properly / Can't open bkpps3.bin"},
                {form.ToolStripMenuItem19, "Missing Tristate - Check SBE (Tristate) connection on ribbon"}}
            For Each pair In cases
                ' Each click must raise exactly one box with its own text; Messages closes it, so
                ' the next click starts with no box open.
                Assert.Equal({pair.Value}, Messages(AddressOf pair.Key.PerformClick))
            Next
        End Using
    End Sub
End Class
