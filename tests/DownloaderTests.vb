Imports System.Net
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' Each test opens the form on the SU page of "Arquivo Cópia" and drives it through button clicks,
''' with a timer answering the modal windows those clicks open.
''' </summary>
Public Class DownloaderTests
    ''' <summary>
    ''' Answers the folder dialog that Abrir opens with the folder given.
    ''' </summary>
    Private Shared Sub ChooseFolder(ByVal form As Stools, ByVal folder As String)
        Using AnswerDialogs(Sub(dialog)
                                Dim tree = dialog.Controls.OfType(Of TreeView).Single()
                                ' The dialog window holds a single TreeView, and reflection reads
                                ' that tree's non-public parentDialog field as a
                                ' FolderBrowserDialog. SelectedPath is set on it before OK is
                                ' clicked, so the folder the form receives is the one given here.
                                Dim browser As FolderBrowserDialog = tree.GetType().GetField("parentDialog", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tree)
                                browser.SelectedPath = folder
                                ClickButton(dialog, "OK")
                            End Sub)
            ' The answering timer lives only inside this Using, while PerformClick blocks on the
            ' modal dialog. Disposing it afterwards keeps it from answering windows opened by
            ' later steps.
            form.OpenGen1.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Serves content at paths ending in file.txt on 127.0.0.1, on a free port, and 404 for any other
    ''' path.
    ''' </summary>
    Private Shared Function Serve(ByVal content As Byte()) As HttpListener
        ' Binding to port 0 makes the system pick a free port. The probe is stopped straight away
        ' so that HttpListener can take that same port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   Do
                                                       ' GetContext blocks until a request arrives. When
                                                       ' the caller's Using disposes the listener, it
                                                       ' throws, and the empty Catch ends the loop and the
                                                       ' thread.
                                                       Dim context = listener.GetContext()
                                                       If context.Request.Url.AbsolutePath.EndsWith("file.txt") Then
                                                           context.Response.OutputStream.Write(content, 0, content.Length)
                                                       Else
                                                           context.Response.StatusCode = 404
                                                       End If
                                                       context.Response.Close()
                                                   Loop
                                               Catch ex As Exception
                                               End Try
                                           End Sub)
        ' A background thread cannot keep the test process alive while it is blocked in
        ' GetContext.
        thread.IsBackground = True
        thread.Start()
        Return listener
    End Function

    <Fact>
    Sub ChangingTheUrlDrawsACodeFromTheCheckedSets()
        Using form = OpenArquivoCopia("SU")
            form.GenText1.Text = "http://127.0.0.1/a.txt"
            ' With the default sets, changing the URL draws an 8-character code of letters of both
            ' cases and digits. With G2 unchecked and NuGer set to 40, the next change draws 40
            ' characters of upper-case letters and digits, and both kinds appear.
            Assert.Matches("^[A-Za-z0-9]{8}$", form.cod.Text)
            form.G2.Checked = False
            form.NuGer.Value = 40
            form.GenText1.Text = "http://127.0.0.1/b.txt"
            Assert.Matches("^[A-Z0-9]{40}$", form.cod.Text)
            Assert.Matches("[A-Z]", form.cod.Text)
            Assert.Matches("[0-9]", form.cod.Text)
        End Using
    End Sub

    <Fact>
    Sub AbrirPutsTheChosenFolderAndCodeIntoThePathsAndCancelKeepsThem()
        Using form = OpenArquivoCopia("SU")
            form.GenText1.Text = "http://127.0.0.1/file.txt"
            Dim folder = IO.Path.GetTempPath().TrimEnd("/"c)
            ChooseFolder(form, folder)
            ' After Abrir, Label7fc is the folder with the code appended, and Gentext2 is the file
            ' path inside it, named code.txt.
            Assert.Equal(folder & "\" & form.cod.Text, form.Label7fc.Text)
            Assert.Equal(folder & "\" & form.cod.Text & "\" & form.cod.Text & ".txt", form.Gentext2.Text)
            ' Cancelling a second Abrir must leave both paths exactly as the first one set them.
            Using AnswerDialogs(Sub(dialog) ClickButton(dialog, "Cancel"))
                form.OpenGen1.PerformClick()
            End Using
            Assert.Equal(folder & "\" & form.cod.Text, form.Label7fc.Text)
            Assert.Equal(folder & "\" & form.cod.Text & "\" & form.cod.Text & ".txt", form.Gentext2.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Abrir, then one click on Copiar e Download; gives the messages that downloadconcluido showed.
    ''' </summary>
    Private Shared Function Download(ByVal form As Stools, ByVal url As String) As List(Of String)
        form.GenText1.Text = url
        ChooseFolder(form, IO.Path.GetTempPath().TrimEnd("/"c))
        Dim messages As New List(Of String)
        ' Every message box is answered with OK, and its text is collected in messages.
        Using AnswerDialogs(Sub(box) ClickButton(box, "OK"), messages)
            form.DownGen1.PerformClick()
            Assert.True(form.PanelGen.Visible)
            ' The first wait ends as soon as a message appears, or after 10 s. The extra second
            ' lets any further box be collected and the panel be hidden before the callers'
            ' Assert.Single and the check below.
            Pump(10, Function() messages.Count > 0)
            Pump(1)
        End Using
        Assert.False(form.PanelGen.Visible)
        Return messages
    End Function

    <Fact>
    Sub CopiarEDownloadSavesTheFileOnceAndReportsIt()
        ' 400000 bytes, since 399999 is the upper bound, filled from a fixed seed so every run
        ' sends the same content.
        Dim content = New Byte(399999) {}
        Dim random As New Random(7)
        random.NextBytes(content)
        Using form = OpenArquivoCopia("SU"), server = Serve(content)
            For Each name In {"file.txt", "www.file.txt"}
                Dim messages = Download(form, server.Prefixes.Single() & name)
                Assert.Contains(form.Gentext2.Text, Assert.Single(messages))
                Assert.DoesNotContain("ERROR", messages(0))
                ' The saved file is Label7fc plus the code with ".txt", matching what Abrir put
                ' into Gentext2.
                Assert.Equal(form.Label7fc.Text & "\" & form.cod.Text & ".txt", form.Gentext2.Text)
                Assert.Equal(content, IO.File.ReadAllBytes(form.Gentext2.Text))
                ' The file goes first because Directory.Delete without recursion needs an empty
                ' folder. This lets the second name start from a fresh Abrir.
                IO.File.Delete(form.Gentext2.Text)
                IO.Directory.Delete(form.Label7fc.Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub CopiarEDownloadReportsTheErrorOfAMissingFile()
        Using form = OpenArquivoCopia("SU"), server = Serve(New Byte() {1})
            Dim messages = Download(form, server.Prefixes.Single() & "missing.txt")
            Assert.StartsWith("ERROR:", Assert.Single(messages))
            ' The error text must carry the server's 404 status.
            Assert.Contains("404", messages(0))
            IO.File.Delete(form.Gentext2.Text)
            IO.Directory.Delete(form.Label7fc.Text)
        End Using
    End Sub

    <Fact>
    Sub CopiarEDownloadWithoutAFolderOnlyDrawsANewCode()
        Using form = OpenArquivoCopia("SU")
            form.GenText1.Text = "http://127.0.0.1/file.txt"
            Dim code = form.cod.Text
            form.DownGen1.PerformClick()
            ' Without Abrir, Gentext2 keeps "C:\", the panel stays hidden and TimeFileCopy never
            ' starts, yet a new code is still drawn.
            Assert.Equal("C:\", form.Gentext2.Text)
            Assert.False(form.PanelGen.Visible)
            Assert.False(form.TimeFileCopy.Enabled)
            Assert.NotEqual(code, form.cod.Text)
        End Using
    End Sub

    <Fact>
    Sub TimerNETEnablesTheDownloadWhileANetworkIsUp()
        Using form = OpenArquivoCopia("SU")
            form.DownGen1.Enabled = False
            ' TimerNET must turn the button back on within 2 s while a network is up.
            Assert.True(Pump(2, Function() form.DownGen1.Enabled))
        End Using
    End Sub
End Class
