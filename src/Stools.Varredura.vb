' Scans files for fixed text patterns and a list of MD5 hashes, and lists the files that match in
' ListBox1. Button10_Click resets the counters and display, starts the Crotime clock and the
' TimeScan poll, and launches quickscan. quickscan walks path(1) to path(4) and hands each file to
' the UI thread through Invoke, where it is hashed, read as text and checked. When quickscan
' finishes it starts Progbar, and TimeScan reports completion only after both workers are idle. A
' single chosen file can also be checked by the ScanPersonalizada watcher, which NotPause re-arms
' after each check; the same form also fills a process list from Timer4 and keeps an elapsed-time
' display.
Imports System.Security.Principal
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Windows.Forms
Partial Public Class Stools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the worker thread, but all work for a file runs inside Me.Invoke on the UI thread.
    ''' Invoke blocks until its delegate returns, so files are handled one at a time, in order. An
    ''' exception outside the inner Try blocks ends the walk without a message, and Progbar is still
    ''' started afterwards.
    ''' </summary>
    Private Sub quickscan_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles quickscan.DoWork
        Try
            ' For these 15 seconds quickscan reads as busy, so TimeScan does not report the scan
            ' as finished while the display still shows "Iniciando...".
            System.Threading.Thread.Sleep(15000)

            Dim i As Integer
            ' A folder that is missing, or holds an inaccessible subfolder, makes GetFiles with
            ' AllDirectories throw; that folder is skipped and the scan goes on with the next one.
            For i = 1 To 4 'Escaneando as pastas
                Dim directorio As DirectoryInfo
                directorio = New DirectoryInfo(path(i))
                Dim arquivos As String()
                Try
                    ' Only indexes 1 to 4 of path are read, so path must have at least five
                    ' elements, and index 0 is never scanned here.
                    arquivos = Directory.GetFiles(path(i), "*", SearchOption.AllDirectories)
                Catch ex As Exception
                    Continue For
                End Try
                For Each arquivo As String In arquivos
                    ' The lambda captures arquivo from the current pass of the loop. Because
                    ' Invoke is synchronous, it always sees that file's name and not a later one.
                    Me.Invoke(Sub()
                    Dim file As New FileInfo(arquivo)
                    Try
                        TextBoxArquivoAtual.Text = file.FullName
                    Catch ex As Exception

                    End Try
                    Try
                        TextBoxArquivoAtual.Text = CalcularMD5(file.FullName)
                    Catch ex As Exception

                    End Try

                    ' The check sees the value CalcularMD5 left in TextBoxArquivoAtual, or the full
                    ' name if CalcularMD5 threw.
                    ' PictureBox4 grows by one pixel per file only while progress is below Maximum
                    ' and that text is not empty.
                    If ProgressBar1.Value = ProgressBar1.Maximum Or TextBoxArquivoAtual.Text = "" Then
                    ElseIf TextBoxArquivoAtual.Text = "" Then

                    Else
                        PictureBox4.Width += 1
                    End If
                    ' The start time is written once per run. Button10_Click sets the label to
                    ' "00:00", and the first file replaces it with an unpadded time such as
                    ' "Inicial: 9:5:7". Hours and minutes never give a "00" before a colon, so
                    ' that text can never contain "00:00" and later files leave it alone.
                    If LabelVaContagem.Text = "" Or LabelVaContagem.Text = "00:00" Or LabelVaContagem.Text.Contains("00:00") Then
                        LabelVaContagem.Text = "Inicial: " & My.Computer.Clock.LocalTime.Hour & ":" & My.Computer.Clock.LocalTime.Minute & ":" & My.Computer.Clock.LocalTime.Second
                    Else
                    End If


                    ' TextBoxArquivoAtual is set back to the full path because the hash stream and
                    ' ReadAllText below both open whatever path it holds.
                    TextBoxArquivoAtual.Text = file.FullName
                    If TextBoxArquivoAtual.Text = "" Then
                    Else
                        ' Progress advances by the length of the path in characters, not by one
                        ' per file. For example, "C:\a\b.txt" adds 10. It stops at Maximum.
                        ProgressBar1.Value = Math.Min(ProgressBar1.Value + TextBoxArquivoAtual.Text.Count, ProgressBar1.Maximum)
                    End If
                    ' Labeld shows the length of the current path. For example, "D:\x.exe" shows
                    ' 8. The Integer becomes text through implicit conversion.
                    Labeld.Text = file.FullName.Count
                    Try
                        ' Labelc mirrors the progress value, so it holds the running total of path
                        ' lengths rather than a file count.
                        Labelc.Text = ProgressBar1.Value
                        ' This block computes the MD5 again, as 32 uppercase hex characters,
                        ' because builder is needed below for the lookup in Load2.TextBox9.
                        Dim md5 As New MD5CryptoServiceProvider
                        Dim stream As FileStream
                        Dim result() As Byte
                        stream = New FileStream(TextBoxArquivoAtual.Text, FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
                        md5.ComputeHash(stream)
                        result = md5.Hash
                        Dim builder As New StringBuilder
                        Dim b As Byte
                        For Each b In result
                            builder.Append(String.Format("{0:X2}", b))
                        Next
                        stream.Close()


                        Dim t As New TextBox
                        Dim tt As New TextBox
                        Dim tt1 As New TextBox
                        Dim tt2 As New TextBox
                        Dim tt3 As New TextBox
                        Dim tt4 As New TextBox
                        Dim tt5 As New TextBox
                        Dim tt6 As New TextBox
                        Dim tt7 As New TextBox
                        Dim tt8 As New TextBox
                        Dim tt9 As New TextBox
                        Dim tt10 As New TextBox
                        Dim tt12 As New TextBox
                        Dim tt13 As New TextBox
                        Dim tt14 As New TextBox
                        Dim rtt As New TextBox
                        Dim rrf As New TextBox
                        Dim rtt1 As New TextBox
                        Dim tt15 As New TextBox
                        Dim tt16 As New TextBox
                        Dim tt17 As New TextBox
                        Dim tt18 As New TextBox
                        Dim tt19 As New TextBox
                        Dim tt20 As New TextBox
                        Dim tt21 As New TextBox
                        Dim tt22 As New TextBox
                        Dim tt23 As New TextBox
                        Dim tt24 As New TextBox
                        Dim tt25 As New TextBox
                        Dim tt26 As New TextBox
                        Dim tt27 As New TextBox
                        Dim tt28 As New TextBox
                        Dim tt29 As New TextBox

                        tt.Text = "eicar"
                        tt12.Text = "VWÿu" & Chr(28) & "ÿu"
                        tt1.Text = "Eicar"
                        tt2.Text = "EICAR"
                        tt4.Text = "ECHO"
                        tt5.Text = "Echo"
                        tt6.Text = "echo"
                        tt7.Text = " - t"
                        tt8.Text = " -t"
                        tt13.Text = " -T"
                        tt14.Text = " - T"
                        tt9.Text = "–t "
                        '
                        rtt.Text = "ThenDasMapiName.Log"
                        rrf.Text = "thendasmapiname.log"
                        rtt1.Text = "THENDASMAPINAME.LOG"

                        tt10.Text = "/REBOOTOK"
                        tt3.Text = "/rebootok"

                        'Flutués
                        tt15.Text = "@[AUTORUN]"
                        tt16.Text = "#[autorun]"


                        tt17.Text = "=SHELL"
                        tt18.Text = "=shell"
                        tt19.Text = "=Shell"
                        tt20.Text = "[HKCU\"
                        tt21.Text = "@rpc."
                        tt22.Text = "@[hkcu\"
                        tt23.Text = "@[HKLM\"
                        tt24.Text = "@[Hklm\"
                        tt25.Text = "@[hklm\"
                        tt26.Text = "mscomctl.ocx"
                        tt27.Text = "del /s /q"
                        tt28.Text = "DEL /S /Q"
                        tt29.Text = "%A% V%A%"
                        ' The whole file is read as text, including binary files. If the read
                        ' fails, for example on a locked file, control goes to the Catch and the
                        ' file is neither counted nor listed.
                        t.Text = My.Computer.FileSystem.ReadAllText(TextBoxArquivoAtual.Text)
                        ' A file is flagged if its text contains any listed pattern, or if its MD5
                        ' hex appears in Load2.TextBox9. String.Contains compares ordinally and is
                        ' case-sensitive, so each spelling variant is listed separately. VB's Or
                        ' evaluates every operand, even after one is True.
                        If t.Text.Contains(tt29.Text) Or t.Text.Contains(tt28.Text) Or t.Text.Contains(tt27.Text) Or t.Text.Contains(tt26.Text) Or t.Text.Contains(tt25.Text) Or t.Text.Contains(tt24.Text) Or t.Text.Contains(tt23.Text) Or t.Text.Contains(tt22.Text) Or t.Text.Contains(tt21.Text) Or t.Text.Contains(tt20.Text) Or t.Text.Contains(tt19.Text) Or t.Text.Contains(tt18.Text) Or t.Text.Contains(tt17.Text) Or t.Text.Contains(tt16.Text) Or t.Text.Contains(tt15.Text) Or t.Text.Contains(tt3.Text) Or t.Text.Contains(tt10.Text) Or t.Text.Contains(rtt1.Text) Or t.Text.Contains(rrf.Text) Or t.Text.Contains(rtt.Text) Or t.Text.Contains(tt8.Text) Or t.Text.Contains(tt12.Text) Or Load2.TextBox9.Text.Contains(builder.ToString) Or Load2.TextBox9.Text = builder.ToString Or Load2.TextBox9.Text.Contains(builder.ToString) Or t.Text.Contains(tt.Text) Or t.Text.Contains(tt1.Text) Or t.Text.Contains(tt2.Text) Or t.Text.Contains(tt4.Text) Or t.Text.Contains(tt4.Text) Or t.Text.Contains(tt5.Text) Or t.Text.Contains(tt6.Text) Or t.Text.Contains(tt7.Text) Or t.Text.Contains(tt8.Text) Or t.Text.Contains(tt13.Text) Or t.Text.Contains(tt14.Text) Then
                            ' Flagged files whose path contains one of these markers are left out
                            ' of the count and the list. The check is case-sensitive, so a path
                            ' holding "Cnext" is not excluded.
                            If TextBoxArquivoAtual.Text.Contains("cnext") Or TextBoxArquivoAtual.Text.Contains("CNext") Or TextBoxArquivoAtual.Text.Contains("CNEXT") Or TextBoxArquivoAtual.Text.Contains("atwneyt") Or TextBoxArquivoAtual.Text.Contains("ATWNEYT") Or TextBoxArquivoAtual.Text = "ATWNEYT" Or TextBoxArquivoAtual.Text = "atwneyt" Or TextBoxArquivoAtual.Text = "TOVERSY" Or TextBoxArquivoAtual.Text = "toversy" Or TextBoxArquivoAtual.Text.Contains("TOVERSY") Or TextBoxArquivoAtual.Text.Contains("toversy") Then
                            Else
                                ' Val reads the counter that Button10_Click reset to "0", and the
                                ' sum is written back as text.
                                Labele.Text = Val(Labele.Text) + 1

                                ' The box already holds this path, so after this call it shows the
                                ' path twice, one copy after the other.
                                TextBoxArquivoAtual.AppendText(file.FullName)
                                ' Entries added here are plain paths. Only the watcher's entries
                                ' carry a trailing line break.
                                ListBox1.Items.Add(file.FullName)
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        ' This has its own Try so a failure in CalcularSHA1 does not undo the listing
                        ' above.
                        TextBox4.Text = CalcularSHA1(file.FullName)
                    Catch ex As Exception
                    End Try
                    End Sub)
                Next
            Next

        Catch ex As Exception
        End Try

        Try
            ' Progbar starts after the loop, however the loop ended. If Progbar is still busy from
            ' an earlier run, RunWorkerAsync throws InvalidOperationException, which is discarded
            ' here.
            Progbar.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Button10 starts the quick scan and Button9 the full one: quickscan examines path(1) to
    ''' path(4) and then hands on to Progbar, which counts by LabelTipoVarredura.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click, Button9.Click
        ' The shared handler tells the two buttons apart by sender, and LabelTipoVarredura carries
        ' that choice on to Progbar.
        If sender Is Button9 Then
            LabelTipoVarredura.Text = "Full"
        Else
            LabelTipoVarredura.Text = "Quick"
        End If
        ProgressBar1.Value = 0
        ' Progress advances by path length, so a large Maximum keeps the bar from filling early.
        ' It fills only after 999999999 characters of paths.
        ProgressBar1.Maximum = 999999999
        Labelc.Text = "0"
        Labeld.Text = "0"
        Labele.Text = "0"
        ' This exact text tells quickscan that the start time has not yet been written for this
        ' run.
        LabelVaContagem.Text = "00:00"
        GroupBox6.Text = "Iniciando..."
        ' The bar image starts at 10 pixels, and TimeScan, Timer3 and the watcher each mark
        ' completion by setting it to 481.
        PictureBox4.Width = 10
        ' hh, mm and ss are the elapsed-time fields that Crotime_Tick advances and shows.
        hh = 0
        mm = 0
        ss = 0
        Label16.Visible = False
        Label15.Visible = False
        Label6.Visible = True
        Labele.Visible = True
        Panel3.Visible = True
        Crotime.Start()
        TimeScan.Start()
        Try
            ' A click during a running scan resets the display, but RunWorkerAsync throws because
            ' the worker is busy. The exception is discarded, so no second walk starts.
            quickscan.RunWorkerAsync()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TimeScan_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeScan.Tick
        ' quickscan calls Progbar.RunWorkerAsync before its own DoWork returns, and IsBusy turns
        ' True at that call. So no tick sees both workers idle between the two phases.
        If quickscan.IsBusy = False And Progbar.IsBusy = False Then
            TimeScan.Stop()
            Crotime.Stop()
            GroupBox6.Text = "Varredura Concluída."
            PictureBox4.Width = 481
        End If
    End Sub
    ''' <summary>
    ''' Examines the chosen file now, and ScanPersonalizada examines it again whenever it changes.
    ''' Label16 and Label15 take the place of Label6 and Labele.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBoxArquivoAtual.Text = f.FileName
            Label6.Visible = False
            Labele.Visible = False
            Label16.Visible = True
            Label15.Visible = True
            Panel3.Visible = True
            ' Path and Filter restrict the watcher to this single file name within its folder.
            ScanPersonalizada.Path = IO.Path.GetDirectoryName(f.FileName)
            ScanPersonalizada.Filter = IO.Path.GetFileName(f.FileName)
            ' The handler is called directly with a built Changed event, so the file is checked at
            ' once without waiting for a real change. FullPath joins the folder and the file name.
            ScanPersonalizada_Changed(ScanPersonalizada, New FileSystemEventArgs(WatcherChangeTypes.Changed, ScanPersonalizada.Path, ScanPersonalizada.Filter))
        End If
    End Sub
    ''' <summary>
    ''' ScanPersonalizada_Changed switches the watcher off after each examination; this arms it
    ''' again.
    ''' </summary>
    Private Sub NotPause_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotPause.Tick
        ' How quickly later changes are noticed again depends on NotPause's interval. Changes made
        ' while the watcher is off raise no event.
        ScanPersonalizada.EnableRaisingEvents = True
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Hides the panel and stops both clocks, but neither background worker is cancelled.
        Panel3.Visible = False
        Crotime.Stop()
        TimeScan.Stop()
    End Sub
    ''' <summary>
    ''' Deletes the selected threat's file and removes its entry; the watcher's entries end in a
    ''' line break.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If ListBox1.SelectedItem IsNot Nothing Then
            Try
                ' If the delete fails, for example because the file is missing, locked or access
                ' is denied, a message is shown and the entry stays in the list.
                My.Computer.FileSystem.DeleteFile(ListBox1.SelectedItem.ToString.Trim)
                ListBox1.Items.Remove(ListBox1.SelectedItem)
            Catch ex As Exception
                MsgBox("ERROR: " & ErrorToString, MsgBoxStyle.Critical, Nothing)
            End Try
        End If
    End Sub
    Private Function CalcularMD5(ByVal arquivo As String) As String
        Return CalcularHash(New MD5CryptoServiceProvider, arquivo)
    End Function
    Private Function CalcularSHA1(ByVal arquivo As String) As String
        Return CalcularHash(New SHA1CryptoServiceProvider, arquivo)
    End Function
    ''' <summary>
    ''' The file's hash as two uppercase hex digits per byte, like the scan's own loop.
    ''' </summary>
    Private Function CalcularHash(ByVal algoritmo As HashAlgorithm, ByVal arquivo As String) As String
        Dim builder As New StringBuilder
        ' Using closes the stream even when opening or hashing throws. The exception then passes
        ' to the caller, whose Try discards it. MD5 yields 16 bytes (32 hex characters) and SHA1
        ' yields 20 bytes (40 characters).
        Using stream As New FileStream(arquivo, FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
            For Each b As Byte In algoritmo.ComputeHash(stream)
                builder.Append(String.Format("{0:X2}", b))
            Next
        End Using
        Return builder.ToString
    End Function
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' This catches the case where path lengths have filled the bar before TimeScan reports
        ' completion.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            PictureBox4.Width = 481
        Else
        End If
    End Sub

    Private Sub ScanPersonalizada_Changed(ByVal sender As Object, ByVal e As FileSystemEventArgs) Handles ScanPersonalizada.Changed
        Try
            PictureBox4.Width += 1
            ' Labelc.Text is a String, and VB turns "0" + 1 into the number 1, so Labelc counts
            ' events. Text that is not a number throws, and control goes to the Catch.
            Labelc.Text += 1
            ' Labeld accumulates the length of the text in TextBoxArquivoAtual on each event.
            Labeld.Text += TextBoxArquivoAtual.Text.Count
            Dim md5 As New MD5CryptoServiceProvider
            Dim stream As FileStream
            Dim result() As Byte
            ' If the writing program still holds the file exclusively, this open throws before the
            ' watcher is switched off. The watcher then stays armed, and the next change tries
            ' again.
            stream = New FileStream(e.FullPath, FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
            md5.ComputeHash(stream)
            result = md5.Hash
            Dim builder As New StringBuilder
            Dim b As Byte
            For Each b In result
                builder.Append(String.Format("{0:X2}", b))
            Next
            stream.Close()

            Dim t As New TextBox
            Dim tt As New TextBox
            Dim tt1 As New TextBox
            Dim tt2 As New TextBox
            Dim tt3 As New TextBox
            Dim tt4 As New TextBox
            Dim tt5 As New TextBox
            Dim tt6 As New TextBox
            Dim tt7 As New TextBox
            Dim tt8 As New TextBox
            Dim tt9 As New TextBox
            Dim tt10 As New TextBox
            Dim tt12 As New TextBox
            Dim tt13 As New TextBox
            Dim tt14 As New TextBox
            Dim rtt As New TextBox
            Dim rrf As New TextBox
            Dim rtt1 As New TextBox
            Dim tt15 As New TextBox
            Dim tt16 As New TextBox
            Dim tt17 As New TextBox
            Dim tt18 As New TextBox
            Dim tt19 As New TextBox
            Dim tt20 As New TextBox
            Dim tt21 As New TextBox
            Dim tt22 As New TextBox
            Dim tt23 As New TextBox
            Dim tt24 As New TextBox
            Dim tt25 As New TextBox
            Dim tt26 As New TextBox
            Dim tt27 As New TextBox
            Dim tt28 As New TextBox
            Dim tt29 As New TextBox
            '
            tt.Text = "eicar"
            tt12.Text = "VWÿu" & Chr(28) & "ÿu"
            tt1.Text = "Eicar"
            tt2.Text = "EICAR"
            tt4.Text = "ECHO"
            tt5.Text = "Echo"
            tt6.Text = "echo"
            tt7.Text = " - t"
            tt8.Text = " -t"
            tt13.Text = " -T"
            tt14.Text = " - T"
            tt9.Text = "–t "
            '
            rtt.Text = "ThenDasMapiName.Log"
            rrf.Text = "thendasmapiname.log"
            rtt1.Text = "THENDASMAPINAME.LOG"

            tt10.Text = "/REBOOTOK"
            tt3.Text = "/rebootok"

            'Flutués
            tt15.Text = "[AUTORUN]"
            tt16.Text = "[autorun]"
            tt17.Text = "=SHELL"
            tt18.Text = "=shell"
            tt19.Text = "=Shell"
            tt20.Text = "[HKCU\"
            tt21.Text = "rpc."
            tt22.Text = "[hkcu\"
            tt23.Text = "[HKLM\"
            tt24.Text = "[Hklm\"
            tt25.Text = "[hklm\"
            tt26.Text = "mscomctl.ocx"
            tt27.Text = "del /s /q"
            tt28.Text = "DEL /S /Q"
            tt29.Text = "%A% V%A%"

            t.Text = My.Computer.FileSystem.ReadAllText(e.FullPath)
            If t.Text.Contains(tt29.Text) Or t.Text.Contains(tt28.Text) Or t.Text.Contains(tt27.Text) Or t.Text.Contains(tt26.Text) Or t.Text.Contains(tt25.Text) Or t.Text.Contains(tt24.Text) Or t.Text.Contains(tt23.Text) Or t.Text.Contains(tt22.Text) Or t.Text.Contains(tt21.Text) Or t.Text.Contains(tt20.Text) Or t.Text.Contains(tt19.Text) Or t.Text.Contains(tt18.Text) Or t.Text.Contains(tt17.Text) Or t.Text.Contains(tt16.Text) Or t.Text.Contains(tt15.Text) Or t.Text.Contains(tt3.Text) Or t.Text.Contains(tt10.Text) Or t.Text.Contains(rtt1.Text) Or t.Text.Contains(rrf.Text) Or t.Text.Contains(rtt.Text) Or t.Text.Contains(tt8.Text) Or t.Text.Contains(tt12.Text) Or Load2.TextBox9.Text.Contains(builder.ToString) Or Load2.TextBox9.Text = builder.ToString Or Load2.TextBox9.Text.Contains(builder.ToString) Or t.Text.Contains(tt.Text) Or t.Text.Contains(tt1.Text) Or t.Text.Contains(tt2.Text) Or t.Text.Contains(tt4.Text) Or t.Text.Contains(tt4.Text) Or t.Text.Contains(tt5.Text) Or t.Text.Contains(tt6.Text) Or t.Text.Contains(tt7.Text) Or t.Text.Contains(tt8.Text) Or t.Text.Contains(tt13.Text) Or t.Text.Contains(tt14.Text) Then
                ' Label15 counts hits across events and turns red, and a clean result resets it to
                ' "0" in black.
                Label15.Text += 1
                ' Both branches turn the watcher off after one check. This stops repeated events
                ' from a single save from rechecking the file until NotPause arms it again.
                ScanPersonalizada.IncludeSubdirectories = False
                ScanPersonalizada.EnableRaisingEvents = False
                GroupBox6.Text = "Varredura Concluída."
                Label15.ForeColor = Color.Red
                PictureBox4.Width = 481
                ' The entry ends in vbNewLine, which Button13_Click removes with Trim before
                ' deleting the file.
                ListBox1.Items.Add(e.FullPath & vbNewLine)
            Else
                Label15.Text = "0"
                Label15.ForeColor = Color.Black
                ScanPersonalizada.IncludeSubdirectories = False
                ScanPersonalizada.EnableRaisingEvents = False
                GroupBox6.Text = "Varredura Concluída."
                PictureBox4.Width = 481
            End If
            '
            GroupBox6.ForeColor = Color.Blue
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub
    Private Sub GenText1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenText1.TextChanged
        If TextBox1.Text = "http://" Or TextBox1.Text = "HTTP://" Or TextBox1.Text = "https://" Or TextBox1.Text = "HTTPS://" Or TextBox1.Text = "" Or TextBox1.Text = " " Then
            cod.Text = GenerateCode()
        Else
        End If
    End Sub
    Private Sub SU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SU.Click

    End Sub
    Private Sub LimparTudoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimparTudoToolStripMenuItem.Click
        Try
            ' Timer4 adds rows again only when the list is empty at the start of a tick, so
            ' clearing it is what allows a refill once the timer runs.
            ListViewGerenciadorTarefa.Items.Clear()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rows are added while the list was empty when this tick began, so one tick fills it with
    ''' every process. On a filled list the timer is stopped and stays off until something
    ''' enables it again.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Dim tarefas As Process
        Dim stm As Integer = 0
        For Each tarefas In Process.GetProcesses(My.Computer.Name)
            If ListViewGerenciadorTarefa.Items.Count = 0 Or stm > 0 Then
                Try
                    ListViewGerenciadorTarefa.Items.Add(tarefas.ProcessName)
                    ' Private memory is shown in KB, rounded and grouped with no decimals. For
                    ' example, 5,242,880 bytes shows as "5,120".
                    ListViewGerenciadorTarefa.Items.Item(stm).SubItems.Add(FormatNumber(System.Math.Round(tarefas.PrivateMemorySize64 / 1024), 0))
                    ' The Boolean value becomes the text "True" or "False" when added as a
                    ' subitem.
                    ListViewGerenciadorTarefa.Items.Item(stm).SubItems.Add(tarefas.Responding)
                    ' StartTime throws for processes the user cannot open; the Catch drops the
                    ' rest of that row and moves stm past it.
                    ListViewGerenciadorTarefa.Items.Item(stm).SubItems.Add(tarefas.StartTime.ToString.Trim)
                    ListViewGerenciadorTarefa.Items.Item(stm).SubItems.Add(tarefas.Id)
                    ' stm stays equal to the index of the row just added, so Items.Item(stm)
                    ' always refers to the new row. Because it is above zero, later processes
                    ' still pass the check even though the list is no longer empty.
                    stm = stm + 1
                Catch ex As Exception
                    ' The partly filled row stays in the list. Setting stm to Count lines the
                    ' index up with the next row and keeps it above zero, so the fill goes on.
                    stm = ListViewGerenciadorTarefa.Items.Count
                End Try
            Else
                Timer4.Enabled = False
                Timer4.Stop()
            End If
        Next
        ' The total counts every row, including rows left partly filled by a failure.
        ToolStripStatusLabelGerenciadorTarefa.Text = "TOTAL: " & ListViewGerenciadorTarefa.Items.Count
    End Sub
    Private Sub Crotime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Crotime.Tick
        ' Each tick counts as one second of elapsed scan time.
        ss = ss + 1
        Dim Hoursem0 As String
        Dim Minutessem0 As String
        Dim Segundossem0 As String
        ' For example, 00:59:59 becomes 00:59:60 on the next tick, which rolls over to mm 60 and
        ' then to 01:00:00.
        If ss = 60 Then
            ss = 0
            mm = mm + 1
            If mm >= 60 Then
                mm = 0
                hh = hh + 1
            End If
        End If
        ' Values below 10 get a leading zero, for example 7 becomes "07". Hours from 100 up are
        ' shown in full, such as "100".
        If hh < 10 Then
            Hoursem0 = "0" & Me.hh
        Else
            Hoursem0 = Me.hh
        End If
        If mm < 10 Then
            Minutessem0 = "0" & Me.mm
        Else
            Minutessem0 = Me.mm
        End If
        If ss < 10 Then
            Segundossem0 = "0" & Me.ss
        Else
            Segundossem0 = Me.ss
        End If
        Me.Cronometrolabeltext.Text = Hoursem0 & ":" & Minutessem0 & ":" & Segundossem0
    End Sub
End Class
