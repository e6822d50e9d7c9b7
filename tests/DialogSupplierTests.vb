''' <summary>
''' The supplier dialog as a user drives it, against a Store made from src/Store.sql. Message boxes
''' are answered from a Timer.
''' </summary>
Public Class DialogSupplierTests
    Implements IDisposable

    ''' <summary>
    ''' Every test instance gets a new Store folder, and each Sql call in this class names that
    ''' folder as its target.
    ''' </summary>
    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly form As DialogSupplier

    Public Sub New()
        ' The sort order lives in shared settings, so it is reset to Number before the dialog is
        ' built. ANewNumberIsKeptWhereTheNextSupplierHasNone changes it again before Show.
        Global.MyBusiness.My.MySettings.Default.SortSupplierBy = "Number"
        form = New DialogSupplier()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The close-button tests may already have disposed the form, while AFailedSave expects it
        ' still open, so both states reach this point.
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    <Fact>
    Public Sub TheFirstNewSupplierGetsNumberOneAndIsSavedOnClose()
        form.Show()
        Application.DoEvents()
        form.ButtonNewItem.PerformClick()
        form.SupplierDataGridView.Rows(0).Cells("ColumnSupplierName").Value = "Tool Trade"
        form.ButtonClose.PerformClick()
        ' With an empty Supplier table the first new row gets number 1. The query returns an
        ' integer, so it is compared as a Long.
        Assert.Equal(1L, Sql(folder, "Store", "SELECT SupplierNo FROM Supplier WHERE SupplierName = 'Tool Trade'"))
    End Sub

    <Fact>
    Public Sub ADeletedSupplierIsGoneAfterClosing()
        Sql(folder, "Store", "INSERT INTO Supplier (SupplierNo, SupplierName) VALUES (1, 'Tool Trade'), (2, 'Paint Co')")
        form.Show()
        Application.DoEvents()
        ' OK confirms the delete prompt. Leaving the Using ends the answering once the click has
        ' returned.
        Using Answer(DialogResult.OK)
            ' Sorted by number, row 1 is Paint Co (number 2). Making its name cell current is what
            ' points Delete at that row.
            form.SupplierDataGridView.CurrentCell = form.SupplierDataGridView.Rows(1).Cells("ColumnSupplierName")
            form.ButtonDelete.PerformClick()
        End Using
        form.ButtonClose.PerformClick()
        ' group_concat joins every remaining name with commas, so any leftover row would show up
        ' beside Tool Trade.
        Assert.Equal("Tool Trade", Sql(folder, "Store", "SELECT group_concat(SupplierName) FROM Supplier"))
    End Sub

    <Fact>
    Public Sub ANewNumberIsKeptWhereTheNextSupplierHasNone()
        ' Sorted by name, row 0 is Paint Co (number 1) and row 1 is Tool Trade, whose number is
        ' NULL.
        Global.MyBusiness.My.MySettings.Default.SortSupplierBy = "Supplier"
        Sql(folder, "Store", "INSERT INTO Supplier (SupplierNo, SupplierName) VALUES (1, 'Paint Co'), (NULL, 'Tool Trade')")
        form.Show()
        Application.DoEvents()
        Dim grid As DataGridView = form.SupplierDataGridView
        grid.CurrentCell = grid.Rows(0).Cells(1)
        grid.BeginEdit(False)
        ' Typing into the editing control and ending the edit runs the grid's cell validation as a
        ' user's entry would; setting Cell.Value directly would not.
        grid.EditingControl.Text = "7"
        Using Answer()
            grid.EndEdit()
        End Using
        ' The 7 must survive ending the edit even though the row below has no number to compare it
        ' with.
        Assert.Equal(7, CInt(grid.Rows(0).Cells(1).Value))
    End Sub

    <Fact>
    Public Sub AFailedSaveOnCloseIsShownAndCancelKeepsTheDialogOpen()
        ' The trigger aborts every insert into Supplier, so saving the new row on close fails.
        Sql(folder, "Store", "CREATE TRIGGER Locked BEFORE INSERT ON Supplier BEGIN SELECT RAISE(ABORT, 'locked'); END")
        form.Show()
        Application.DoEvents()
        form.ButtonNewItem.PerformClick()
        form.SupplierDataGridView.Rows(0).Cells("ColumnSupplierName").Value = "Tool Trade"
        ' Cancel answers the box that reports the failed save.
        Using Answer(DialogResult.Cancel)
            form.ButtonClose.PerformClick()
        End Using
        ' After Cancel the dialog stays open with its unsaved row rather than closing.
        Assert.False(form.IsDisposed)
        Sql(folder, "Store", "DROP TRIGGER Locked")
    End Sub

End Class
