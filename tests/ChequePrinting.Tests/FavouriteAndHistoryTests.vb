''' <summary>
''' Checks the favourite payee list and the cheque history on the main window against the favourite
''' and history_record tables, and also checks the database backup. Each test seeds rows through Ui,
''' opens the main window, queues replies to prompts with Ui.Answer, and then clicks menu items or
''' buttons. Context-menu actions apply to the row that Ui.RightClick chose just before.
''' </summary>
Public Class FavouriteAndHistoryTests

    <Fact>
    Public Sub FavouritePayeesAreAddedByButtonAndMenuDeletedAndSearched()
        Ui.Run(
            Sub()
                Dim form As mainmenu = Ui.MainWindow()
                form.paytoCB.Text = "Dave"
                ' Button2 stores the payee typed in paytoCB and leaves the text in place, whereas
                ' addnew asks for a name instead.
                form.Button2.PerformClick()
                Assert.Equal("Dave", form.paytoCB.Text)
                Ui.Answer("Erin")
                form.addnew.PerformClick()
                Assert.Equal({"Dave", "Erin"}, Ui.Column("SELECT payee FROM favourite ORDER BY payee"))

                ' Search matches part of a name regardless of case, so ERI selects Erin; a term
                ' with no match only shows a message.
                Ui.Answer("ERI")
                form.search.PerformClick()
                Assert.Equal("Erin", form.DataGridView2.CurrentCell.Value)
                Ui.Answer("nobody")
                form.search.PerformClick()
                Assert.Contains("No record was found.", Ui.Messages)

                ' Favourites are listed in payee order, so row 0 is Dave, the one that gets
                ' deleted.
                Ui.RightClick(form.DataGridView2, 0)
                Ui.Answer("Yes")
                form.delfav.PerformClick()
                Assert.Equal({"Erin"}, Ui.Column("SELECT payee FROM favourite ORDER BY payee"))
                Assert.Equal(1, form.DataGridView2.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyFavouriteIsRefused()
        Ui.Run(
            Sub()
                Dim form As mainmenu = Ui.MainWindow()
                form.paytoCB.Text = ""
                form.Button2.PerformClick()
                ' An empty payee raises exactly this one message and writes nothing.
                Assert.Equal({"Invalid payee name."}, Ui.Messages.ToArray())
                Assert.Empty(Ui.Column("SELECT payee FROM favourite ORDER BY payee"))
            End Sub)
    End Sub

    <Fact>
    Public Sub HistoryIsSearchedVoidedUnvoidedAndDeleted()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Ui.AddCheque("000101", "Alice", 12.5D, "Book A")
                Ui.AddCheque("000102", "Bob", 300D, "Book A")
                Ui.AddCheque("000103", "Carol", 7D, "Book A")
                Dim form As mainmenu = Ui.MainWindow()

                ' Each search selects the matching history row: 102 finds 000102 at row 1, carol
                ' finds Carol whatever the case, and 12.5 finds the amount in row 0.
                Ui.Answer("102")
                form.ChequeNoToolStripMenuItem.PerformClick()
                Assert.Equal(1, form.DataGridView1.CurrentCell.RowIndex)
                Ui.Answer("carol")
                form.PayeeToolStripMenuItem.PerformClick()
                Assert.Equal(2, form.DataGridView1.CurrentCell.RowIndex)
                Ui.Answer("12.5")
                form.AmountToolStripMenuItem.PerformClick()
                Assert.Equal(0, form.DataGridView1.CurrentCell.RowIndex)

                Ui.RightClick(form.DataGridView1, 1)
                Ui.Answer("Yes")
                ' Void toggles the row. The first confirmation sets void to 1 and strikes the row
                ' out; the second, on the same row, sets it back to 0.
                form.VoidToolStripMenuItem.PerformClick()
                Assert.Equal("1", Ui.Sql("SELECT void FROM history_record WHERE cheNo = '000102'").Rows(0)(0))
                Assert.True(form.DataGridView1.Rows(1).DefaultCellStyle.Font.Strikeout)
                ' A row that was never styled may have no font, so a missing font counts as not
                ' struck out.
                Assert.False(If(form.DataGridView1.Rows(0).DefaultCellStyle.Font?.Strikeout, False))

                Ui.RightClick(form.DataGridView1, 1)
                Ui.Answer("Yes")
                form.VoidToolStripMenuItem.PerformClick()
                Assert.Equal("0", Ui.Sql("SELECT void FROM history_record WHERE cheNo = '000102'").Rows(0)(0))
                Assert.False(If(form.DataGridView1.Rows(1).DefaultCellStyle.Font?.Strikeout, False))

                Ui.RightClick(form.DataGridView1, 0)
                Ui.Answer("Yes")
                form.Delete.PerformClick()
                Assert.Equal({"000102", "000103"}, Ui.Column("SELECT cheNo FROM history_record ORDER BY cheNo"))
                Assert.Equal(2, form.DataGridView1.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletedBooksChequesAreRemovedOneByOneOrAll()
        Ui.Run(
            Sub()
                Ui.AddCheque("000101", "Alice", 1D, "Old [Deleted] ")
                Ui.AddCheque("000102", "Bob", 2D, "Old [Deleted] ")
                Ui.AddCheque("000103", "Carol", 3D, "Old [Deleted] ")
                Ui.AddCheque("000201", "Dan", 4D, "Book A")
                Dim form As mainmenu = Ui.MainWindow()
                ' DataGridView3 lists only cheques whose book name carries the [Deleted] tag,
                ' which is three of the four.
                Assert.Equal(3, form.DataGridView3.Rows.Count)

                Ui.RightClick(form.DataGridView3, 1)
                Ui.Answer("Yes")
                ' Removing row 1 deletes only 000102. Remove all then clears every tagged cheque
                ' and leaves Book A's 000201.
                form.RemoveToolStripMenuItem2.PerformClick()
                Assert.Equal({"000101", "000103", "000201"}, Ui.Column("SELECT cheNo FROM history_record ORDER BY cheNo"))

                Ui.Answer("Yes")
                form.RemoveAllToolStripMenuItem.PerformClick()
                Assert.Equal({"000201"}, Ui.Column("SELECT cheNo FROM history_record"))
                Assert.Equal(0, form.DataGridView3.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseAndShowsItsFolder()
        Ui.Run(
            Sub()
                Ui.Sql("INSERT INTO favourite VALUES ('Kept')")
                Dim form As mainmenu = Ui.MainWindow()
                Ui.Answer("Yes")
                form.ExportToolStripMenuItem1.PerformClick()

                ' The confirmation and the success notice are the only two messages shown.
                Assert.Equal({"Do you wish to backup or export your database? (include user setting)", "Successful backup"}, Ui.Messages.ToArray())
                Dim copy As String = Path.Combine(Ui.Folder, "backup", "history_record_set.bak")
                ' The backup is a byte-for-byte copy of the database file, renamed with a .bak
                ' extension inside a backup subfolder.
                Assert.Equal(File.ReadAllBytes(Path.Combine(Ui.Folder, "history_record_set.sdf")), File.ReadAllBytes(copy))
            End Sub)
    End Sub

End Class
