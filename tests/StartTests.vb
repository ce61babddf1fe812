''' <summary>
''' Opens the form, lets it run three seconds, and then checks its four tabs and its process list.
''' Each process appears once by its fifth-column id, including this one, within three of the
''' system's count, with a matching total.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StoolsStartsAndListsEachRunningProcessOnce()
        Using form = OpenStools()
            Pump(3)
            Dim ids = form.ListViewGerenciadorTarefa.Items.Cast(Of ListViewItem).Select(Function(item) item.SubItems(4).Text).ToList()
            Assert.Equal(4, form.TabTools.TabPages.Count)
            Assert.Equal(ids.Count, ids.Distinct().Count())
            Assert.Contains(Process.GetCurrentProcess().Id.ToString, ids)
            Assert.InRange(ids.Count, Process.GetProcesses().Length - 3, Process.GetProcesses().Length + 3)
            Assert.Equal("TOTAL: " & ids.Count, form.ToolStripStatusLabelGerenciadorTarefa.Text)
        End Using
    End Sub
End Class
