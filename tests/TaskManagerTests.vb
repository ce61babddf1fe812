''' <summary>
''' Tests drive the Stools form's task list through its menu items, using a spawned sleep process as
''' a known entry. RowsOf finds that process's rows by matching its id in the fifth column of rows
''' with exactly five subitems. Each test opens a form with OpenArquivoCopia("GDT") and disposes it
''' through Using. Whether the child starts before or after the form decides whether the form lists
''' it when it opens or only after a refresh.
''' </summary>
Public Class TaskManagerTests
    Private Shared Function RowsOf(ByVal form As Stools, ByVal child As Process) As List(Of ListViewItem)
        ' The five-subitem check keeps SubItems(4) from being read on rows of another shape.
        Return form.ListViewGerenciadorTarefa.Items.Cast(Of ListViewItem).Where(Function(item) item.SubItems.Count = 5 AndAlso item.SubItems(4).Text = child.Id.ToString).ToList()
    End Function

    <Fact>
    Sub AtualizarListsEachProcessOnceWithItsIdInTheFifthColumn()
        ' The child starts after the form, so it can only be listed after Atualizar is clicked.
        Using form = OpenArquivoCopia("GDT"), child = Process.Start("sleep", "300")
            Try
                form.AtualizarToolStripMenuItem.PerformClick()
                Dim rows = RowsOf(form, child)
                Assert.Single(rows)
                Assert.Equal("sleep", rows(0).Text)
                Dim ids = form.ListViewGerenciadorTarefa.Items.Cast(Of ListViewItem).Select(Function(item) item.SubItems(4).Text).ToList()
                ' Equal counts before and after Distinct mean no id appears twice.
                Assert.Equal(ids.Count, ids.Distinct().Count())
                Assert.Equal("TOTAL: " & ids.Count, form.ToolStripStatusLabelGerenciadorTarefa.Text)
            Finally
                ' Disposing a Process does not end it, so Kill runs even when an assertion fails.
                child.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Sub FonteGivesTheListTheAcceptedFont()
        Using form = OpenArquivoCopia("GDT")
            form.Fontgdtarefa.Font = New Font(FontFamily.GenericSansSerif, 16)
            Using AnswerDialogs(Sub(dialog) ClickButton(dialog, "OK"))
                form.FonteToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal(16.0F, form.ListViewGerenciadorTarefa.Font.Size)
        End Using
    End Sub

    <Fact>
    Sub FecharAplicativoKillsTheSelectedProcessAndReloadsTheList()
        ' The child starts before the form, so it is already listed without a refresh.
        Using child = Process.Start("sleep", "300"), form = OpenArquivoCopia("GDT")
            RowsOf(form, child).Single().Selected = True
            form.FecharAplicativoToolStripMenuItem.PerformClick()
            Assert.True(child.WaitForExit(5000))
            Assert.True(Pump(3, Function() form.ListViewGerenciadorTarefa.Items.Count > 0))
            Assert.Empty(RowsOf(form, child))
        End Using
    End Sub

    <Fact>
    Sub FecharAplicativoOnAnEndedProcessShowsTheErrorAndGoesOn()
        Using child = Process.Start("sleep", "300"), form = OpenArquivoCopia("GDT")
            RowsOf(form, child).Single().Selected = True
            ' The selected row now names a process that has already exited.
            child.Kill()
            child.WaitForExit()
            Dim messages As New List(Of String)
            Using AnswerDialogs(Sub(box) ClickButton(box, "OK"), messages)
                form.FecharAplicativoToolStripMenuItem.PerformClick()
            End Using
            Assert.StartsWith("ERROR:", Assert.Single(messages))
            Assert.False(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub LimparTudoEmptiesTheListForGood()
        Using form = OpenArquivoCopia("GDT")
            form.LimparTudoToolStripMenuItem.PerformClick()
            ' Pumping before the check lets any queued refill show up, so a zero count means the
            ' list stays empty.
            Pump(1)
            Assert.Equal(0, form.ListViewGerenciadorTarefa.Items.Count)
        End Using
    End Sub
End Class
