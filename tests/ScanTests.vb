Imports System.IO

''' <summary>
''' xUnit builds a new instance for each test, so each test gets its own root folder and cannot see
''' files left by another.
''' </summary>
Public Class ScanTests
    ''' <summary>
    ''' The "N" format gives 32 hex digits without hyphens, so the folder name is a single path
    ''' segment.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "cytevex-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Opens Stools with path(1) to path(4) pointed at four new folders of this test.
    ''' </summary>
    Private Function OpenScans() As Stools
        Dim form = OpenStools()
        For i = 1 To 4
            ' path(1) to path(4) are replaced before any scan, so scans see only the files this
            ' test writes.
            form.path(i) = Path.Combine(root, "p" & i)
            Directory.CreateDirectory(form.path(i))
        Next
        Return form
    End Function

    ''' <summary>
    ''' name is relative to root and may hold subfolders. For example, "p3/sub/c.reg" creates p3\sub
    ''' first. The full path is returned so it can be compared with the entries in ListBox1.
    ''' </summary>
    Private Function WriteFile(ByVal name As String, ByVal content As String) As String
        Dim file = Path.Combine(root, name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, content)
        Return file
    End Function

    Private Shared Function ScanEnds(ByVal form As Stools) As Boolean
        ' The end of a scan is detected only by GroupBox6's text. The result is False after 60 s,
        ' which fails the caller's Assert.True.
        Return Pump(60, Function() form.GroupBox6.Text = "Varredura Concluída.")
    End Function

    ''' <summary>
    ''' Answers the custom scan's file dialog with the file given.
    ''' </summary>
    Private Shared Sub ChooseFile(ByVal form As Stools, ByVal file As String)
        Using AnswerDialogs(Sub(dialog)
                                ' The one visible editable ComboBox is the dialog's file-name box.
                                ' Typing the path there and clicking Open picks the file.
                                dialog.Controls.OfType(Of ComboBox).Single(Function(box) box.Visible AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                ClickButton(dialog, "Open")
                            End Sub)
            form.Button11.PerformClick()
        End Using
    End Sub

    <Fact>
    Sub QuickScanListsTheSignatureFilesAndCountsThem()
        Using form = OpenScans()
            ' Five files whose contents the test treats as signatures, spread over all four
            ' folders, including the subfolder p3\sub.
            Dim hits = {WriteFile("p1/a.txt", "an eicar test"), WriteFile("p2/b.bat", "del /s /q C:\"), WriteFile("p3/sub/c.reg", "[HKCU\Software]"),
                        WriteFile("p1/d.com", "EICAR-STANDARD-ANTIVIRUS-TEST-FILE"), WriteFile("p4/e.reg", "@[HKLM\Software]")}
            ' 200 clean files in p4 must not be listed or counted.
            For i = 1 To 200
                WriteFile("p4/clean" & i & ".txt", "hello world")
            Next
            form.Button10.PerformClick()
            Assert.True(form.Panel3.Visible)
            Assert.True(ScanEnds(form))
            Assert.Equal("Quick", form.LabelTipoVarredura.Text)
            ' Both sides are sorted, so the order in which the scan lists files does not matter.
            Assert.Equal(hits.OrderBy(Function(h) h), form.ListBox1.Items.Cast(Of String).OrderBy(Function(h) h))
            Assert.Equal("5", form.Labele.Text)
            Assert.NotEqual("00:00:00", form.Cronometrolabeltext.Text)
        End Using
    End Sub

    <Fact>
    Sub FullScanListsASignatureFileInAPathFolder()
        Using form = OpenScans()
            Dim hit = WriteFile("p2/x.inf", "[autorun]" & vbNewLine & "open=x.exe /REBOOTOK")
            form.Button9.PerformClick()
            Assert.True(ScanEnds(form))
            Assert.Equal("Full", form.LabelTipoVarredura.Text)
            Assert.Equal(hit, Assert.Single(form.ListBox1.Items.Cast(Of String)))
        End Using
    End Sub

    <Fact>
    Sub CustomScanExaminesTheChosenFileAndAgainWhenItChanges()
        Using form = OpenScans()
            Dim file = WriteFile("custom/clean.txt", "hello world")
            ChooseFile(form, file)
            ' A custom scan shows its count in Label15, not in Labele.
            Assert.True(form.Panel3.Visible And form.Label15.Visible And Not form.Labele.Visible)
            Assert.Equal("0", form.Label15.Text)
            Assert.Empty(form.ListBox1.Items)
            ' A quick scan meanwhile leaves another file's path in TextBoxArquivoAtual.
            WriteFile("p1/other.txt", "hello again")
            form.Button10.PerformClick()
            Assert.True(ScanEnds(form))
            ' Appending to the chosen file must start a new examination. The count reaches 1 in
            ' red, with the path listed once, followed by a line break.
            IO.File.AppendAllText(file, " EICAR")
            Assert.True(Pump(10, Function() form.Label15.Text = "1"))
            Assert.Equal(Color.Red, form.Label15.ForeColor)
            Assert.Equal(file & vbNewLine, Assert.Single(form.ListBox1.Items))
            Assert.Equal("Varredura Concluída.", form.GroupBox6.Text)
        End Using
    End Sub

    <Fact>
    Sub CustomScanListsAFileWhoseMd5IsKnown()
        Using form = OpenScans()
            Dim file = WriteFile("custom/known.txt", "plain words only")
            ' The hash is written as 32 upper-case hex digits. It is appended as a new line of
            ' Load2.TextBox9, the list the custom scan matches against.
            Dim md5 = String.Concat(Security.Cryptography.MD5.Create().ComputeHash(IO.File.ReadAllBytes(file)).Select(Function(b) b.ToString("X2")))
            Global.CyteVex.My.MyProject.Forms.Load2.TextBox9.Text &= vbNewLine & md5
            ChooseFile(form, file)
            Assert.Equal("1", form.Label15.Text)
            Assert.Equal(file & vbNewLine, Assert.Single(form.ListBox1.Items))
        End Using
    End Sub

    <Fact>
    Sub CancelarStopsTheScanPanelAndASecondScanRuns()
        Using form = OpenScans()
            Dim hit = WriteFile("p1/a.txt", "echo off")
            form.Button10.PerformClick()
            Pump(2)
            ' Button12 is clicked about 2 s into the scan. The stopwatch text must then stay
            ' unchanged for 1.5 s.
            form.Button12.PerformClick()
            Assert.False(form.Panel3.Visible)
            Dim time = form.Cronometrolabeltext.Text
            Pump(1.5)
            Assert.Equal(time, form.Cronometrolabeltext.Text)
            ' A second quick scan after cancelling must run to the end and still find the file.
            form.Button10.PerformClick()
            Assert.True(form.Panel3.Visible)
            Assert.True(ScanEnds(form))
            Assert.Contains(hit, form.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub RemoverDeletesTheSelectedThreatAndNothingWithoutASelection()
        Using form = OpenScans()
            Dim file = WriteFile("custom/threat.bat", "del /s /q C:\")
            ChooseFile(form, file)
            ' With nothing selected, Remover leaves both the file and its entry. After selecting
            ' index 0, it deletes the file and empties the list.
            form.Button13.PerformClick()
            Assert.True(IO.File.Exists(file))
            Assert.Single(form.ListBox1.Items)
            form.ListBox1.SelectedIndex = 0
            form.Button13.PerformClick()
            Assert.False(IO.File.Exists(file))
            Assert.Empty(form.ListBox1.Items)
        End Using
    End Sub

    <Fact>
    Sub AMissingPathFolderIsSkippedAndTheOthersAreScannedAndCounted()
        Using form = OpenScans()
            Dim hit = WriteFile("p2/b.bat", "del /s /q C:\")
            ' p1 is missing and p3 is empty, so only b.bat in p2 is counted, giving hit.Length +
            ' 1.
            form.path(1) = Path.Combine(root, "missing")
            form.Button10.PerformClick()
            Assert.True(ScanEnds(form))
            Assert.Equal(hit, Assert.Single(form.ListBox1.Items))
            ' The scan adds the path's length, then Progbar one per file of path(1) to path(3).
            Assert.Equal(hit.Length + 1, form.ProgressBar1.Value)
        End Using
    End Sub
End Class
