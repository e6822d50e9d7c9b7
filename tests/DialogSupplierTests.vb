Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

''' <summary>
''' The supplier dialog as a user drives it, against a Store made from src/Store.sql. Message boxes
''' are answered from a Timer.
''' </summary>
Public Class DialogSupplierTests
    Implements IDisposable

    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly form As DialogSupplier

    Public Sub New()
        Global.MyBusiness.My.MySettings.Default.SortSupplierBy = "Number"
        form = New DialogSupplier()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    Private Function Sql(ByVal text As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, "Store.mdb"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = text
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub TheFirstNewSupplierGetsNumberOneAndIsSavedOnClose()
        form.Show()
        Application.DoEvents()
        form.ButtonNewItem.PerformClick()
        form.SupplierDataGridView.Rows(0).Cells("ColumnSupplierName").Value = "Tool Trade"
        form.ButtonClose.PerformClick()
        Assert.Equal(1L, Sql("SELECT SupplierNo FROM Supplier WHERE SupplierName = 'Tool Trade'"))
    End Sub

    <Fact>
    Public Sub ADeletedSupplierIsGoneAfterClosing()
        Sql("INSERT INTO Supplier (SupplierNo, SupplierName) VALUES (1, 'Tool Trade'), (2, 'Paint Co')")
        form.Show()
        Application.DoEvents()
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.GetType().Name = "MessageBoxForm" Then
                                           open.DialogResult = DialogResult.OK
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            form.SupplierDataGridView.CurrentCell = form.SupplierDataGridView.Rows(1).Cells("ColumnSupplierName")
            form.ButtonDelete.PerformClick()
        Finally
            timer.Dispose()
        End Try
        form.ButtonClose.PerformClick()
        Assert.Equal("Tool Trade", Sql("SELECT group_concat(SupplierName) FROM Supplier"))
    End Sub

End Class
