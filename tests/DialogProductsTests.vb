Imports System.IO

''' <summary>
''' The product dialog's joined handlers, driven as a user drives them, against a Store made from
''' src/Store.sql with three products. Message boxes are answered from a Timer.
''' </summary>
Public Class DialogProductsTests
    Implements IDisposable

    Private ReadOnly folder As String = TestDatabase.NewStore()
    Private ReadOnly forms As Global.MyBusiness.My.MyProject.MyForms = Global.MyBusiness.My.MyProject.Forms
    Private ReadOnly form As DialogProducts

    Public Sub New()
        ' Mono's Binding throws into the message loop where .NET reports a binding error and goes
        ' on (a CheckState bound to a Boolean column, an empty date in a DateTimePicker); the
        ' tests go on as a user's Continue in Mono's error box does.
        AddHandler Application.ThreadException, AddressOf BindingError
        ' Drill has Image2 set. Two products are in Tools and one in Colours, and numbers 1 to 3
        ' make 4 the next free number.
        Sql(folder, "Store", "INSERT INTO Products ([No], [Group], Name, SalesPriceNet, TaxRate, Units, Image2) VALUES (1, 'Tools', 'Drill', 80, 20, 'pc', 'drill.jpg')")
        Sql(folder, "Store", "INSERT INTO Products ([No], [Group], Name, SalesPriceNet, TaxRate, Units) VALUES (2, 'Tools', 'Hammer', 12, 20, 'pc')")
        Sql(folder, "Store", "INSERT INTO Products ([No], [Group], Name, SalesPriceNet, TaxRate, Units) VALUES (3, 'Colours', 'White paint', 30, 20, 'l')")
        With Global.MyBusiness.My.MySettings.Default
            ' Sorting by number keeps Drill at row 0 and Hammer at position 1, which the tests
            ' rely on.
            .SortProductsBy = "Number"
            .DisplayProductsSearchFirst = True
            .ShowThumbnailImages = False
        End With
        ' The default instance. Dispose disposes it so the next test's access through My.Forms
        ' gets a new dialog.
        form = forms.DialogProducts
    End Sub

    ''' <summary>
    ''' The empty body swallows each exception so the message loop carries on.
    ''' </summary>
    Private Sub BindingError(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Application.ThreadException is shared, so the handler is removed to keep it from
        ' outliving this test.
        RemoveHandler Application.ThreadException, AddressOf BindingError
        If Not form.IsDisposed Then form.Dispose()
    End Sub

    Private Sub Show()
        form.Show()
        Application.DoEvents()
    End Sub

    Private Sub RaiseGridEvent(ByVal name As String, ByVal row As Integer)
        ' Column 1 of the given row goes to the grid's protected handler, the same path a real
        ' click takes.
        GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            form.ProductsDataGridView, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    <Fact>
    Public Sub SearchMarksTheMatchingCellsAndClearEndsIt()
        Show()
        form.TextBoxSearch.Text = "PAINT"
        form.ButtonSearch.PerformClick()
        Dim marked As DataGridViewSelectedCellCollection = form.ProductsDataGridView.SelectedCells
        ' The search ignores case: "PAINT" marks the one cell "White paint".
        Assert.Equal(1, marked.Count)
        Assert.Equal("White paint", marked(0).Value)
        form.ButtonClear.PerformClick()
        Assert.Equal("", form.TextBoxSearch.Text)
        Assert.Equal(0, form.ProductsDataGridView.SelectedCells.Count)
        ' Clear empties the box and the selection and brings back whole-row selection, after the
        ' search's cell marking.
        Assert.Equal(DataGridViewSelectionMode.FullRowSelect, form.ProductsDataGridView.SelectionMode)
    End Sub

    <Fact>
    Public Sub TheGroupFilterShowsOneGroupAndClearingItShowsAll()
        Show()
        form.GroupComboBoxFilter.Text = "Tools"
        form.ButtonFilter.PerformClick()
        ' Two of the three products are in Tools.
        Assert.Equal(2, form.ProductsBindingSource.Count)
        form.ButtonClearFilter.PerformClick()
        Assert.Equal(3, form.ProductsBindingSource.Count)
    End Sub

    <Fact>
    Public Sub ADoubleClickedProductGoesIntoTheOpenInvoice()
        Global.MyBusiness.My.MySettings.Default.GutschriftSchreiben = False
        forms.FORM_MAIN.OleDbConnectionStore.ConnectionString = ModuleDBConn.getConnStore()
        Dim invoice As FormWriteInvoice = forms.FormWriteInvoice
        Try
            invoice.Show()
            ' The empty line is where the product goes.
            invoice.ButtonNewEmptyLine.PerformClick()
            Show()
            Assert.True(form.ButtonInvoice.Visible)
            RaiseGridEvent("OnCellClick", 0)
            ' Clicking a row enables the invoice button, and a double-click then copies Drill's
            ' name and net price 80 into the line and hides the dialog.
            Assert.True(form.ButtonInvoice.Enabled)
            RaiseGridEvent("OnCellDoubleClick", 0)
            Dim line As DataGridViewRow = invoice.InvoiceDetailsDataGridView.CurrentRow
            Assert.Equal("Drill", line.Cells("Description").Value)
            Assert.Equal(80.0, CDbl(line.Cells("Price").Value))
            Assert.False(form.Visible)
        Finally
            ' Disposed so later tests get a fresh invoice form from My.Forms.
            invoice.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RemovingAPictureClearsItInTheStore()
        Show()
        form.TabControlItems.SelectedTab = form.TabPageItems
        form.RadioButtonImg2.PerformClick()
        form.RemovePictureToolStripMenuItem1.PerformClick()
        ' The removed second picture is cleared at once in the grid's row.
        Assert.Equal("", form.ProductsDataGridView.CurrentRow.Cells("Image2").Value)
        form.RadioButtonImg1.PerformClick()
        form.RemovePictureToolStripMenuItem1.PerformClick()
        ' The first picture's removal is already in the store before the dialog closes.
        Assert.Equal("", Sql(folder, "Store", "SELECT Image1 FROM Products WHERE [No] = 1"))
        form.Close()
        ' The second picture reaches the store only when the dialog closes.
        Assert.Equal("", Sql(folder, "Store", "SELECT Image2 FROM Products WHERE [No] = 1"))
    End Sub

    ''' <summary>A new product given another product's number gets the next free number instead.</summary>
    <Fact>
    Public Sub ANumberAlreadyTakenIsReplacedByTheNextFreeOne()
        Show()
        form.ButtonNewItem.PerformClick()
        form.NoTextBox.Text = "2"
        Using Answer(DialogResult.OK)
            ' Leaving the box validates it (Mono does not validate on a change of the active control).
            GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
                form.NoTextBox, {New System.ComponentModel.CancelEventArgs()})
        End Using
        ' Number 2 belongs to Hammer, so the next number after 1 to 3 is used instead.
        Assert.Equal("4", form.NoTextBox.Text)
    End Sub

    ''' <summary>A product keeps its own number when its box is left while the list is not shown.</summary>
    <Fact>
    Public Sub AProductsOwnNumberIsNoDuplicate()
        ' The items tab is chosen before the dialog shows, so the list is not shown when the box
        ' is validated.
        form.TabControlItems.SelectedTab = form.TabPageItems
        Show()
        ' Position 1 is Hammer, number 2, because products are sorted by number.
        form.ProductsBindingSource.Position = 1
        Using Answer(DialogResult.OK)
            GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
                form.NoTextBox, {New System.ComponentModel.CancelEventArgs()})
        End Using
        Assert.Equal("2", form.NoTextBox.Text)
    End Sub

    ''' <summary>Moving onto a product of another tax rate shows its own prices and stores none of the one before.</summary>
    <Fact>
    Public Sub BrowsingChangesNoProductsPrices()
        ' Every product is first given rate 10 with tax 8 and gross 88, which fits Drill's net 80.
        ' Hammer then gets its own 20% figures: 12 × 0.2 = 2.4 and 12 + 2.4 = 14.4.
        Sql(folder, "Store", "UPDATE Products SET TaxRate = 10, TaxAmount = 8, SalesPriceGross = 88")
        Sql(folder, "Store", "UPDATE Products SET TaxRate = 20, TaxAmount = 2.4, SalesPriceGross = 14.4 WHERE [No] = 2")
        form.TabControlItems.SelectedTab = form.TabPageItems
        Show()
        form.ButtonNext.PerformClick()
        ' Next moves from Drill to Hammer.
        Assert.Equal(12.0, CDbl(form.SalesPriceNetTextBox.Text))
        form.Close()
        ' Both products keep the figures written above, so moving between rates recalculated
        ' nothing into the store.
        Assert.Equal("80.0 8.0 88.0, 12.0 2.4 14.4", Sql(folder, "Store", "SELECT group_concat(SalesPriceNet || ' ' || TaxAmount || ' ' || SalesPriceGross, ', ') FROM (SELECT * FROM Products WHERE [No] < 3 ORDER BY [No])"))
    End Sub

    <Fact>
    Public Sub TheReportButtonShowsTheProductList()
        Show()
        form.ButtonReport.PerformClick()
        Assert.True(forms.FormReportProducts.Visible)
        forms.FormReportProducts.Close()
    End Sub

    ''' <summary>A new product is added after the others with the next number; the product shown before keeps its own.</summary>
    <Fact>
    Public Sub ANewProductIsAddedAfterTheOthers()
        Show()
        form.ButtonNewItem.PerformClick()
        ' Numbers 1 to 3 are taken, so the new product gets 4.
        Assert.Equal("4", form.NoTextBox.Text)
        form.NameTextBox.Text = "Saw"
        Using Answer(DialogResult.OK)
            form.ButtonSave.PerformClick()
        End Using
        ' Drill, shown before New, is unchanged.
        Assert.Equal("Drill", Sql(folder, "Store", "SELECT Name FROM Products WHERE [No] = 1"))
        Assert.Equal("Saw", Sql(folder, "Store", "SELECT Name FROM Products WHERE [No] = 4"))
    End Sub

    ''' <summary>After a delete the next product is shown, and leaving the dialog keeps every other product's number.</summary>
    <Fact>
    Public Sub ADeletedProductIsGoneAndTheOthersKeepTheirNumbers()
        Sql(folder, "Store", "INSERT INTO Products ([No], Name) VALUES (4, 'Saw')")
        Show()
        ' Next moves to Hammer, number 2, which is the product deleted here.
        form.ButtonNext.PerformClick()
        Using Answer(DialogResult.Yes)
            form.ButtonDelete.PerformClick()
            ' The product after the deleted one is shown.
            Assert.Equal("3", form.NoTextBox.Text)
            ' The Yes answer stays in force through Close as well.
            form.Close()
        End Using
        ' The remaining numbers are not renumbered to close the gap.
        Assert.Equal("1, 3, 4", Sql(folder, "Store", "SELECT group_concat([No], ', ') FROM (SELECT [No] FROM Products ORDER BY [No])"))
    End Sub

    <Fact>
    Public Sub TheFirstPictureIsShownWhenTheProductOpensAndZoomedWhenClicked()
        Dim images As String = Path.Combine(folder, "Images")
        Directory.CreateDirectory(images)
        ' A 4 by 4 JPEG is enough for the picture box to load it.
        Using picture As New System.Drawing.Bitmap(4, 4)
            picture.Save(Path.Combine(images, "drill.jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Global.MyBusiness.My.MySettings.Default.ImagePath = images
        Sql(folder, "Store", "UPDATE Products SET Image1 = 'drill.jpg' WHERE [No] = 1")
        Show()
        Assert.NotNull(form.PictureBoxLarge.Image)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            form.PictureBoxLarge, {EventArgs.Empty})
        Assert.True(forms.FormZoomPicture.Visible)
        ' The zoom window shows the same Image object, not a copy.
        Assert.Same(form.PictureBoxLarge.Image, forms.FormZoomPicture.PictureBox1.Image)
        forms.FormZoomPicture.Close()
    End Sub

    <Fact>
    Public Sub ChoosingASupplierEntersItsNumber()
        Sql(folder, "Store", "INSERT INTO Supplier (SupplierNo, SupplierName) VALUES (7, 'Tool Trade')")
        Show()
        form.SupplierNameComboBox.SelectedIndex = form.SupplierNameComboBox.FindStringExact("Tool Trade")
        ' Choosing a supplier's name fills in that supplier's number.
        Assert.Equal("7", form.SupplierNoTextBox.Text)
    End Sub

    <Fact>
    Public Sub ThePlusButtonRaisesTheStock()
        Sql(folder, "Store", "UPDATE Products SET Stock = 5, DisplayWarehouse = 1 WHERE [No] = 1")
        Show()
        form.TabControlItems.SelectedTab = form.TabPageItems
        form.ButtonUp.PerformClick()
        form.Close()
        ' Plus raises 5 by one, and the new stock reaches the store once the dialog closes.
        Assert.Equal(6.0, Sql(folder, "Store", "SELECT Stock FROM Products WHERE [No] = 1"))
    End Sub

End Class
