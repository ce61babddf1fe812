' Downloads a file from an address typed by the user into a chosen folder under a generated name,
' lists and ends local processes, and counts files on disk in a background worker. OpenGen1_Click
' stores the target folder in Label7fc and builds the destination path in Gentext2 from the code
' in cod. DownGen1_Click then shows PanelGen and starts TimeFileCopy, whose tick starts a
' WebClient download whose events feed the progress controls and close the panel. TimerNET enables
' DownGen1 only while a network interface is up. Stools_Load, the task-list menu handlers and
' Progbar share the path array and the list and bar controls.
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.IO

Partial Public Class Stools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the address from GenText1 and the destination from Gentext2 when the tick fires, so
    ''' both must already hold their final values when TimeFileCopy is started by DownGen1_Click.
    ''' </summary>
    Private Sub TimeFileCopy_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeFileCopy.Tick
        Dim httpclient As New System.Net.WebClient
        Dim URL As String
        Dim savepath As String

        Try
            ' Creating a folder that already exists does not throw; the empty catch only swallows
            ' failures such as missing rights. Label7fc is the folder that the destination names.
            My.Computer.FileSystem.CreateDirectory("C:\mysoftware\")
            My.Computer.FileSystem.CreateDirectory(Label7fc.Text)
        Catch ex As Exception
        End Try
        ' New Uri throws on text that is not an absolute address; that lands in the outer Catch,
        ' which stops the timer and hides the panel.
        URL = GenText1.Text
        savepath = Gentext2.Text
        Try
            ' GetIsNetworkAvailable only reports that some interface is up, not that the host can
            ' be reached; an unreachable host or an HTTP error arrives later as e.Error in
            ' downloadconcluido rather than as an exception here.
            If NetworkInterface.GetIsNetworkAvailable() = True Then
                ' The call returns at once and the file arrives in the background; WebClient
                ' raises its progress and completion events on the UI thread that started it, so
                ' the handlers may update controls directly. The timer stops once the download has
                ' started, so one click starts one download.
                httpclient.DownloadFileAsync(New Uri(URL), savepath)
                AddHandler httpclient.DownloadProgressChanged, AddressOf httpclient_DownloadProgressChanged
                AddHandler httpclient.DownloadFileCompleted, AddressOf downloadconcluido
                TimeFileCopy.Stop()
            Else
                ' The timer is disabled and stopped before the modal message box, so later ticks
                ' cannot raise the same message again while it is open.
                PanelGen.Visible = False
                TimeFileCopy.Enabled = False
                TimeFileCopy.Stop()
                MsgBox("ERROR: Sem acesso à rede! " & vbCrLf & "Por favor, verifique se há proxy e/ou firewall, assim que  conectarem-se para que os seus arquivos estiver funcionamendo corretamente, ou tente novamente mais tarde. ", MsgBoxStyle.Exclamation, Nothing)
            End If
        Catch ex As Exception
            TimeFileCopy.Enabled = False
            TimeFileCopy.Stop()
            PanelGen.Visible = False
            ' ErrorToString with no argument gives the message of the error object that the Catch
            ' has just set.
            MsgBox("ERROR: " & ErrorToString & vbCrLf & "Por favor, tente novamente mais tarde!", MsgBoxStyle.Exclamation, Nothing)
        End Try

    End Sub
    Private Sub TimerNET_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerNET.Tick
        ' Polled on each tick, so the download button follows the network state without any other
        ' handler touching it.
        DownGen1.Enabled = NetworkInterface.GetIsNetworkAvailable()
    End Sub
    Private Sub httpclient_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)

        ' Bytes are divided by 1024 and shown with two decimals in the current culture, e.g. 1536
        ' bytes gives 1.50 KB. When the server sends no length, TotalBytesToReceive is -1, and the
        ' total shown is then not a real size.
        DownBaixado.Text = "Baixado: " & FormatNumber(e.BytesReceived / 1024, 2) & " KB"
        DownTotal.Text = "Total:" & FormatNumber(e.TotalBytesToReceive / 1024, 2) & " KB"
        ' The bar is zeroed, then advanced by ProgressPercentage, which runs 0 to 100 and fits the
        ' bar's default range.
        ProgressCopyGen.Value = 0
        ProgressCopyGen.Increment(e.ProgressPercentage)
        LabelGenStatus.Text = e.ProgressPercentage.ToString & " %"

    End Sub

    ''' <summary>
    ''' The chosen folder becomes a subfolder named after the code, and the file inside it is named
    ''' after the code again. For example, folder D:\Out, code aB3 and an address containing ".exe"
    ''' give Label7fc D:\Out\aB3 and Gentext2 D:\Out\aB3\aB3.exe.
    ''' </summary>
    Private Sub OpenGen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenGen1.Click


        Try

            My.Computer.FileSystem.CreateDirectory("C:\mysoftware\")

        Catch ex As Exception
        End Try

        Dim browser As New FolderBrowserDialog
        browser.Description = "Recomendável savar na Área de Trabalho."
        If browser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The comparison is exact and case-sensitive, so only an empty path or the lower-case
            ' text c:\ is redirected under C:\mysoftware\.
            If browser.SelectedPath = "" Or browser.SelectedPath = "c:\" Then
                Label7fc.Text = "C:\mysoftware\" & cod.Text
            Else
                Label7fc.Text = browser.SelectedPath & "\" & cod.Text
            End If
            Try
                ' Extensions are matched as case-sensitive substrings anywhere in the address, in
                ' this order, and the first match wins. For example, "a.exe.zip" takes ".exe",
                ' while "A.EXE" matches none and leaves Gentext2 unchanged.
                If GenText1.Text.Contains(".exe") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".exe"
                ElseIf GenText1.Text.Contains(".ico") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".ico"
                ElseIf GenText1.Text.Contains(".gif") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".gif"
                ElseIf GenText1.Text.Contains(".jpg") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".jpg"
                ElseIf GenText1.Text.Contains(".jpeg") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".jpeg"
                ElseIf GenText1.Text.Contains(".png") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".png"
                ElseIf GenText1.Text.Contains(".lnk") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".lnk"
                ElseIf GenText1.Text.Contains(".zip") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".zip"
                ElseIf GenText1.Text.Contains(".rar") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".rar"
                ElseIf GenText1.Text.Contains(".txt") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".txt"
                ElseIf GenText1.Text.Contains(".inf") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".inf"
                ElseIf GenText1.Text.Contains(".bat") Then
                    Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".bat"
                Else

                End If

            Catch ex As Exception
                MsgBox(ErrorToString, MsgBoxStyle.Critical, Nothing)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Acts in steps decided by the current text. An address with the "http." style text, or a
    ''' destination that is C:\ or an existing file, only gets a new code. Other input, with the
    ''' destination set by OpenGen1_Click, shows the panel and starts the timer that downloads.
    ''' </summary>
    Private Sub DownGen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownGen1.Click

        ' These four case variants all take the reset path: the panel is hidden, a fresh code is
        ' drawn and the destination goes back to C:\ instead of a download starting.
        If GenText1.Text.Contains("http.") Or GenText1.Text.Contains("HTTP.") Or GenText1.Text.Contains("HTTPS.") Or GenText1.Text.Contains("https.") Then

            PanelGen.Visible = False
            cod.Text = GenerateCode()
            Gentext2.Text = "C:\"
        Else

            Try

                ' Neither the C:\ reset state nor an existing file at the destination starts a
                ' download; the new code drawn here gives a new name at the next folder choice.
                If My.Computer.FileSystem.FileExists(Gentext2.Text) = True Or Gentext2.Text = "C:\" Then
                    PanelGen.Visible = False
                    cod.Text = GenerateCode()
                Else

                    Try
                        My.Computer.FileSystem.CreateDirectory("C:\mysoftware\")
                    Catch ex As Exception
                    End Try

                    Try

                        ' A panel already showing means a previous start, so the timer is started
                        ' again and the progress bar and byte labels are zeroed before the address
                        ' is examined.
                        If PanelGen.Visible = True Then
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            ProgressCopyGen.Value = 0
                            DownBaixado.Text = "Baixado: 0 KB"
                            DownTotal.Text = "Total: 0 KB"

                        Else

                        End If

                        If GenText1.Text.Contains("www.") Or GenText1.Text.Contains("WWW.") Or GenText1.Text.Contains("ww2.") Or GenText1.Text.Contains("WW2.") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & IO.Path.GetExtension(GenText1.Text)
                        ElseIf GenText1.Text.Contains(".exe") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".exe"
                        ElseIf GenText1.Text.Contains(".ico") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".ico"
                        ElseIf GenText1.Text.Contains(".gif") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".gif"
                        ElseIf GenText1.Text.Contains(".jpg") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".jpg"
                        ElseIf GenText1.Text.Contains(".jpeg") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".jpeg"
                        ElseIf GenText1.Text.Contains(".png") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".png"
                        ElseIf GenText1.Text.Contains(".lnk") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".lnk"
                        ElseIf GenText1.Text.Contains(".zip") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".zip"
                        ElseIf GenText1.Text.Contains(".rar") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".rar"
                        ElseIf GenText1.Text.Contains(".txt") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".txt"
                        ElseIf GenText1.Text.Contains(".inf") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".inf"
                        ElseIf GenText1.Text.Contains(".bat") Then
                            PanelGen.Visible = True
                            TimeFileCopy.Start()
                            TimeFileCopy.Enabled = True
                            Gentext2.Text = Label7fc.Text & "\" & cod.Text & ".bat"
                        Else

                        End If

                    Catch ex As Exception
                        ' Any failure stops the timer, hides the panel, clears the address and
                        ' sets the destination text to lower-case c:\.
                        TimeFileCopy.Stop()
                        PanelGen.Visible = False

                        MsgBox("ERROR: " & ErrorToString, MsgBoxStyle.Exclamation, Nothing)
                        GenText1.Text = ""
                        Gentext2.Text = "c:\"
                    End Try
                End If


            Catch ex As Exception
                TimeFileCopy.Stop()
                PanelGen.Visible = False

                MsgBox("ERROR: " & ErrorToString, MsgBoxStyle.Exclamation, Nothing)
                GenText1.Text = ""
                Gentext2.Text = "c:\"
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Runs once when the asynchronous download ends, whether it succeeded, failed or was
    ''' cancelled. The WebClient is disposed through sender because the tick handler keeps no
    ''' reference to it.
    ''' </summary>
    Private Sub downloadconcluido(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        CType(sender, System.Net.WebClient).Dispose()
        TimeFileCopy.Stop()
        PanelGen.Visible = False
        If e.Error IsNot Nothing Then
            MsgBox("ERROR: " & e.Error.Message & vbCrLf & "Por favor, tente novamente mais tarde!", MsgBoxStyle.Exclamation, Nothing)
        Else
            MsgBox("Download concluído! Arquivo salvo em: " & Gentext2.Text, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' A code of NuGer.Value characters drawn from the sets that G1 (A-Z), G2 (a-z) and G3 (0-9)
    ''' select.
    ''' </summary>
    Private Function GenerateCode() As String
        ' Static keeps one Random for the form's life, so fast repeated calls do not re-create a
        ' clock-seeded generator and draw the same codes again.
        Static gerador As New Random
        strinputstring = ""
        If G1.Checked Then strinputstring &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        If G2.Checked Then strinputstring &= "abcdefghijklmnopqrstuvwxyz"
        If G3.Checked Then strinputstring &= "0123456789"
        ' Next(0, intLength) returns 0 to intLength - 1, so every index fits the pool. With no set
        ' checked the pool is empty, Next returns 0 and Substring(0, 1) throws
        ' ArgumentOutOfRangeException.
        intLength = strinputstring.Length
        intnamelength = NuGer.Value
        strname = ""
        ' One character is drawn per step with repeats allowed. For example, G1 and G3 give a
        ' 36-character pool and NuGer.Value 6 gives six draws; a value of 0 returns an empty
        ' string.
        For intstep = 1 To intnamelength
            intred = gerador.Next(0, intLength)
            strname &= strinputstring.Substring(intred, 1)
        Next
        Return strname
    End Function

    'Gerenciador de tarefas
    ''' <summary>
    ''' Fills path(1) to path(4), the folders the quick scan reads, and reloads the task list:
    ''' Timer4 fills the emptied list.
    ''' </summary>
    Private Sub Stools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        path(1) = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        path(2) = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        path(3) = IO.Path.GetTempPath()
        path(4) = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ListViewGerenciadorTarefa.Items.Clear()
        Timer4.Start()
    End Sub
    ''' <summary>
    ''' Starts Timer4 and also rebuilds the list at once. The columns are name, private memory in
    ''' KB, responding, start time and Id, and the Id in subitem 4 is what
    ''' FecharAplicativoToolStripMenuItem_Click reads.
    ''' </summary>
    Private Sub AtualizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtualizarToolStripMenuItem.Click
        Try
            Timer4.Enabled = True
            Timer4.Start()
        Catch ex As Exception

        End Try

        Dim prc As Process
        ' The list is filled anew, so row x is the one Items.Add just created.
        ListViewGerenciadorTarefa.Items.Clear()
        Dim x As Integer = 0

        ' Passing the local machine name lists the processes of this computer.
        For Each prc In Process.GetProcesses(My.Computer.Name)
            Try
                prc.Refresh()
            Catch ex As Exception

            End Try

            Try
                ListViewGerenciadorTarefa.Items.Add(prc.ProcessName)
                ' Private bytes are divided by 1024, rounded and grouped, e.g. 5,242,880 bytes
                ' shows as 5,120.
                ListViewGerenciadorTarefa.Items.Item(x).SubItems.Add(FormatNumber(Math.Round(prc.PrivateMemorySize64 / 1024), 0))
                ListViewGerenciadorTarefa.Items.Item(x).SubItems.Add(prc.Responding)
                ' StartTime throws for processes the user cannot open; the catch leaves that row
                ' without later columns and moves x past it to the next process.
                ListViewGerenciadorTarefa.Items.Item(x).SubItems.Add(prc.StartTime.ToString.Trim)
                ListViewGerenciadorTarefa.Items.Item(x).SubItems.Add(prc.Id)
                x = x + 1
            Catch ex As Exception
                x = ListViewGerenciadorTarefa.Items.Count

            End Try
        Next

        ' The total counts every row, including rows left without later columns by the Catch.
        ToolStripStatusLabelGerenciadorTarefa.Text = "TOTAL: " & ListViewGerenciadorTarefa.Items.Count

    End Sub
    ''' <summary>
    ''' Kills each selected process by the Id in subitem 4. A row without that column, or a process
    ''' that has already ended or cannot be ended, throws; the Catch then skips the remaining
    ''' selection and the reload.
    ''' </summary>
    Private Sub FecharAplicativoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FecharAplicativoToolStripMenuItem.Click
        Try

            Dim itens As ListViewItem
            For Each itens In ListViewGerenciadorTarefa.SelectedItems
                Process.GetProcessById(itens.SubItems(4).Text).Kill() 'interrompe processo sem salvação de informações, identificando pelo id do processo
            Next
            ' Calling the Load handler clears the list and restarts Timer4, so the list is filled
            ' again after the kills.
            Stools_Load(Nothing, Nothing)

        Catch ex As Exception
            MsgBox("ERROR: " & ErrorToString, MsgBoxStyle.Critical, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' If showing the dialog throws, it is shown once more and its result is ignored.
    ''' </summary>
    Private Sub FonteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FonteToolStripMenuItem.Click
        Try
            If Fontgdtarefa.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ListViewGerenciadorTarefa.Font = Fontgdtarefa.Font

            End If
        Catch ex As Exception
            Fontgdtarefa.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Runs on a worker thread, which is why each control access goes through Invoke. Each file
    ''' found adds one step to ProgressBar1, so the bar's value serves as the running count.
    ''' </summary>
    Private Sub Progbar_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Progbar.DoWork
        Try

            ' LabelTipoVarredura must read exactly "Quick" or "Full"; any other text counts
            ' nothing. Controls are read and set through Me.Invoke, on the UI thread.
            If Me.Invoke(Function() LabelTipoVarredura.Text) = "Quick" Then
                Dim i As Integer = 0

                For i = 1 To 3
                    Dim di As New DirectoryInfo(path(i))

                    ' The whole file list is built before counting starts; a missing folder or
                    ' one unreadable subfolder makes GetFiles throw, and that folder is skipped.
                    Dim fi() As String
                    Try
                        fi = Directory.GetFiles(path(i), "*", SearchOption.AllDirectories)
                    Catch ex As Exception
                        Continue For
                    End Try
                    ' Each file costs a blocking Invoke, so the worker waits for the UI thread on
                    ' every step.
                    For Each f As String In fi
                        Me.Invoke(Sub()
                        ProgressBar1.Increment(1)
                        Try
                            ' Increment clamps at Maximum. Only when a step leaves Value at
                            ' Minimum, as with a bar whose Maximum equals its Minimum, is the
                            ' ceiling raised to 999999999; otherwise counting stops at the
                            ' existing Maximum.
                            If ProgressBar1.Value = ProgressBar1.Minimum Then
                                ProgressBar1.Maximum = 999999999
                            Else

                            End If

                        Catch ex As Exception
                            Me.Enabled = True
                        End Try
                        End Sub)
                    Next

                Next

            Else


            End If


            ' The label is read again, so each call runs at most one of the two scans unless the
            ' text changes between the reads.
            If Me.Invoke(Function() LabelTipoVarredura.Text) = "Full" Then
                Dim drives() As DriveInfo = DriveInfo.GetDrives()
                Dim dri As DriveInfo
                For Each dri In drives
                    ' Drives that are not ready, such as empty removable drives, are passed over,
                    ' because listing them would throw.
                    If dri.IsReady = True Then
                        drname = dri.Name
                        ' An access-denied folder anywhere on this drive makes GetFiles throw,
                        ' and this drive is skipped.
                        Dim files() As String
                        Try
                            files = Directory.GetFiles(drname, "*", SearchOption.AllDirectories)
                        Catch ex As Exception
                            Continue For
                        End Try
                        For Each f As String In files
                            Me.Invoke(Sub()
                            ProgressBar1.Increment(1)
                            Try

                                If ProgressBar1.Value = ProgressBar1.Minimum Then
                                    ProgressBar1.Maximum = 999999999
                                Else

                                End If

                            Catch ex As Exception
                            End Try
                            End Sub)
                        Next

                    End If

                Next

            Else

            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
