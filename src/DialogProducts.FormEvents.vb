' Lets the user browse, edit, add and delete product records bound through ProductsBindingSource
' to StoreDataSetProducts, and save them with TableAdapterManager.UpdateAll. Load points every
' adapter and OleDbConnection1 at the store connection. It then fills products in the order named
' by the settings, fills VAT and suppliers, and sets up the grid, tabs, buttons and first picture.
' The picture routines look up a file name in the Products table through OleDbConnection1 and load
' it from the ImagePath folder, and DisposeImage frees each picture they replace. The custom
' navigation buttons forward to the hidden binding navigator's items and then call RefreshFormat.
' Closing saves pending edits, writes the tab choice and thumbnail width back to My.Settings, and
' tears down the calculator process and zoom window.
Imports System.Data.OleDb

Partial Public Class DialogProducts
    Inherits System.Windows.Forms.Form

#Region "Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' When the form is shown with ShowDialog, the caller gets OK back. Close still runs
        ' FormClosing, which saves pending edits.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

#End Region

#Region "Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click"

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel changes only what ShowDialog returns: FormClosing still saves any pending edits,
        ' just as OK does.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region "Private Sub DialogProducts_Activated..."

    ''' <summary>
    ''' Runs every time the dialog becomes active, not only once. It puts the number box in focus
    ''' and resets the wait cursors on the calling forms and the main form.
    ''' </summary>
    Private Sub DialogProducts_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        'Wichtig für das Aufrufen oder Erstellen eines Datensatzes!!
        NoTextBox.Focus()

        Try
            ' Each calling form is reset in its own Try, so a failure on one of them still lets
            ' the others and the main form be reset.
            FormWriteInvoice.Cursor = Cursors.Default
        Catch ex As Exception

        End Try

        Try
            FormWriteDeliveryNote.Cursor = Cursors.Default
        Catch ex As Exception

        End Try

        Try
            FormWriteOffert.Cursor = Cursors.Default
        Catch ex As Exception

        End Try

        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.Cursor = Cursors.Default

    End Sub

#End Region

#Region "Private Sub DialogProducts_FormClosing..."

    Private Sub DialogProducts_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Pending edits are saved before closing; a failed save is reported and the form still
        ' closes.
        Try
            ' The order matters: Validate pushes the focused control's value into its binding, and
            ' EndEdit commits the current row into the DataSet. Only then can UpdateAll see the
            ' change and write it, so the last typed value would otherwise be lost.
            Me.Validate()
            Me.ProductsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            ' The tab is remembered only when the automatic setting is on. Index 0 maps to True
            ' and 1 to False, matching how Load reads DisplayProductsSearchFirst back; any other
            ' index leaves the setting unchanged.
            If My.Settings.DisplayProductsAutomatic = True Then
                If TabControlItems.SelectedIndex = 0 Then
                    My.Settings.DisplayProductsSearchFirst = True
                ElseIf TabControlItems.SelectedIndex = 1 Then
                    My.Settings.DisplayProductsSearchFirst = False
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            ' Kill throws when no calculator process was started or it has already exited; that
            ' case is swallowed so closing goes on.
            ProcessCalculator.Kill()
        Catch ex As Exception

        End Try

        Try
            ' The preview width the user left is stored here and given back to ImagePreview by
            ' Load when thumbnails are shown.
            My.Settings.ThumbnailImageSize = ImagePreview.Width
        Catch ex As Exception

        End Try
        Try
            ' The zoom window is disposed with this dialog; a failure, for example when it is
            ' already disposed, is ignored.
            FormZoomPicture.Dispose()
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Private Sub DialogProducts_KeyPress(ByVal sender As..."

    Private Sub DialogProducts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

#End Region

#Region "Private Sub DialogProducts_Load(ByVal sender As..."

    Private Sub DialogProducts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MonoBindings.EnableFormatting(Me)
        MonoBindings.FollowNewRows(components)

        ' A location of (0,0) is taken as "no position given", so the form is centred on the
        ' screen; any other location is kept.
        If Me.Location = New Point(0, 0) Then CenterToScreen()

        ' The same store connection string is set on all adapters and the direct connection before
        ' any Fill below runs, since each Fill and the picture queries open these connections.
        ProductsTableAdapter.Connection.ConnectionString = ModuleDBConn.getConnStore
        TableAdapterManager.Connection.ConnectionString = ModuleDBConn.getConnStore
        SupplierTableAdapter.Connection.ConnectionString = ModuleDBConn.getConnStore
        VATTableAdapter.Connection.ConnectionString = ModuleDBConn.getConnStore
        OleDbConnection1.ConnectionString = ModuleDBConn.getConnStore

        Try
            If My.Settings.ShowThumbnailImages Then
                ImagePreview.Visible = True
                ImagePreview.Width = My.Settings.ThumbnailImageSize
            Else
                ImagePreview.Visible = False
            End If
        Catch ex As Exception

        End Try

        ' English and German setting values are both accepted. For example, "Nummer" selects
        ' FillByNo, while an unknown or empty value falls back to the plain Fill.
        Select Case My.Settings.SortProductsBy
            Case "Description", "Beschreibung"
                Me.ProductsTableAdapter.FillByName(Me.StoreDataSetProducts.Products)
            Case "Number", "Nummer"
                Me.ProductsTableAdapter.FillByNo(Me.StoreDataSetProducts.Products)
            Case Else
                Me.ProductsTableAdapter.Fill(Me.StoreDataSetProducts.Products)
        End Select

        ' The VAT fill is not guarded, so its failure ends Load. A failed supplier fill only
        ' leaves that table empty, so ShowWarehouseInfo then finds no supplier.
        Me.VATTableAdapter.Fill(Me.StoreDataSetVAT.VAT)
        Try
            Me.SupplierTableAdapter.Fill(Me.StoreDataSetProducts.Supplier)
        Catch ex As Exception

        End Try


        'Ob Suchen oder Artikel im Vordergrung
        Try
            ' Any value other than True, including an unset one, opens the article tab (index 1).
            If My.Settings.DisplayProductsSearchFirst = True Then
                TabControlItems.SelectedIndex = 0
            Else : TabControlItems.SelectedIndex = 1
            End If
        Catch ex As Exception

        End Try

        'ProductsBindingNavigator sichtbarkeit
        ProductsBindingNavigator.Visible = False
        ' The navigator stays hidden, and its button images are copied so the form's own
        ' navigation buttons look the same.
        ButtonFirst.Image = ProductsBindingNavigator.MoveFirstItem.Image
        ButtonPrevious.Image = ProductsBindingNavigator.MovePreviousItem.Image
        ButtonNext.Image = ProductsBindingNavigator.MoveNextItem.Image
        ButtonMoveLast.Image = ProductsBindingNavigator.MoveLastItem.Image
        ButtonNewItem.Image = ProductsBindingNavigator.AddNewItem.Image
        ButtonDelete.Image = ProductsBindingNavigator.DeleteItem.Image

        ' Setting Checked does not raise the radio button's Click handler, so the first picture is
        ' loaded by calling ShowImage1 directly.
        RadioButtonImg1.Checked = True
        ShowImage1()

        ' The two checks cover both states of the checkbox: warehouse tabs are shown when it is
        ' checked, and the store label and link are shown when it is not.
        If DisplayWarehouseCheckBox.Checked = True Then
            TabControlWarehouse.Visible = True
            LabelMyStore.Visible = False
            LinkLabelAccountServer.Visible = False
        End If
        If DisplayWarehouseCheckBox.Checked = False Then
            TabControlWarehouse.Visible = False
            LabelMyStore.Visible = True
            LinkLabelAccountServer.Visible = True
        End If

        '*** Aktualisierung der Artikelliste mit Update ColumnCombobox ***
        RefreshFillBoxAuflistung()

        '*** Aktualisierung mit Formatierung bei Datenbewegung ***
        RefreshFormat()

        '*** ProgressBar inizialisieren ***
        ProgressBarRefresh()

        '*** Anpassen der Datagrids Rows
        Try
            ' With auto-resize on, cell text wraps and every row grows to fit its cells; otherwise
            ' rows keep a fixed height.
            If My.Settings.ProductsAutoResizeRow = True Then
                Me.ProductsDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.ProductsDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders

            Else
                Me.ProductsDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.NotSet
                Me.ProductsDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            End If
        Catch ex As Exception

        End Try

        Try
            ShowPreviewImages()

        Catch ex As Exception

        End Try

        Try
            ' The grid is left with no highlighted row when it first appears.
            Me.ProductsDataGridView.ClearSelection()
        Catch ex As Exception

        End Try

        ''Button Select Product (Enabled/Disabled) 
        ButtonInvoice.Enabled = False
        ' The select button starts disabled and is visible only while an invoice, delivery note or
        ' offer form is open.
        If FormWriteInvoice.Visible = True Or FormWriteDeliveryNote.Visible = True Or FormWriteOffert.Visible = True Then
            ButtonInvoice.Visible = True

        Else
            ButtonInvoice.Visible = False
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Disposes a picture no longer shown here, unless the zoom window still shows it.
    ''' </summary>
    Private Sub DisposeImage(ByVal OldImage As Image)
        ' A picture that the visible zoom window still shows by the same object is kept alive,
        ' because disposing it would break that window's painting. Any other picture is disposed,
        ' which releases the file that Image.FromFile keeps open.
        If OldImage IsNot Nothing AndAlso Not (FormZoomPicture.Visible AndAlso FormZoomPicture.PictureBox1.Image Is OldImage) Then
            OldImage.Dispose()
        End If
    End Sub

#Region "Private Sub ShowImage1..."

    Private Sub ShowImage1()

        'Mit dem RadioButtonImg1.checked das Bild auch ohne Klick anzeigen.
        RadioButtonImg1.Checked = True
        'Bild löschen
        Dim oldImage As Image = PictureBoxLarge.Image
        ' The image is detached from the box before it is disposed, so the box never paints a
        ' disposed image.
        PictureBoxLarge.Image = Nothing
        DisposeImage(oldImage)

        ' An empty name is taken as no current record, for example an empty table, so the database
        ' is not queried.
        If NameTextBox.Text = String.Empty Then Exit Sub


        '-------------------------------------------------------------------------------------------------
        'Bildpfad aus Database lesen
        Dim strInhalt As String = String.Empty


        Try
            If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
            ' Long.Parse throws on an empty or non-numeric number. The Catch below swallows that,
            ' strInhalt stays empty, and no picture is shown.
            Dim strCmd = "SELECT Image1 FROM Products WHERE [No] = " & Long.Parse(NoTextBox.Text)
            OleDbCommand1.CommandText = strCmd
            ' When no row matches, ExecuteScalar returns Nothing, which VB compares equal to
            ' String.Empty below. A failed conversion of the result is caught and also leaves
            ' strInhalt empty.
            strInhalt = OleDbCommand1.ExecuteScalar

        Catch ex As Exception

        Finally
            ' The connection is opened for each lookup and closed here whether or not the query
            ' worked, so it is never left open between calls.
            OleDbConnection1.Close()
        End Try


        If strInhalt = String.Empty Then
            PictureBoxLarge.Image = Nothing
            Exit Sub
        End If

        Try
            ' The database keeps only the file name; the folder always comes from the ImagePath
            ' setting. The system's separator: Mono's Image.FromFile takes no "\" for "/".
            Dim imagefile As String = My.Settings.ImagePath & IO.Path.DirectorySeparatorChar & strInhalt
            ' A missing or unreadable file makes FromFile throw; that is swallowed and the box
            ' stays empty.
            PictureBoxLarge.Image = Image.FromFile(imagefile)
            PictureBoxLarge.SizeMode = PictureBoxSizeMode.Zoom
        Catch ex As Exception

        End Try


    End Sub

#End Region

#Region "Private Sub ShowImage2..."

    ''' <summary>
    ''' Mirrors ShowImage1 but reads the Image2 column and checks the second radio button, so a
    ''' change to one routine usually belongs in both.
    ''' </summary>
    Private Sub ShowImage2()

        'Mit dem RadioButtonImg2.checked das Bild auch ohne Klick anzeigen.
        RadioButtonImg2.Checked = True
        'Bild löschen
        Dim oldImage As Image = PictureBoxLarge.Image
        PictureBoxLarge.Image = Nothing
        DisposeImage(oldImage)

        If NameTextBox.Text = String.Empty Then Exit Sub


        '-------------------------------------------------------------------------------------------------
        'Bildpfad aus Database lesen
        Dim strInhalt As String = String.Empty


        Try
            If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
            Dim strCmd = "SELECT Image2 FROM Products WHERE [No] = " & Long.Parse(NoTextBox.Text)
            OleDbCommand1.CommandText = strCmd
            strInhalt = OleDbCommand1.ExecuteScalar

        Catch ex As Exception

        Finally
            OleDbConnection1.Close()
        End Try


        If strInhalt = String.Empty Then
            PictureBoxLarge.Image = Nothing
            Exit Sub
        End If

        Try
            Dim imagefile As String = My.Settings.ImagePath & IO.Path.DirectorySeparatorChar & strInhalt
            PictureBoxLarge.Image = Image.FromFile(imagefile)
            PictureBoxLarge.SizeMode = PictureBoxSizeMode.Zoom
        Catch ex As Exception

        End Try


    End Sub

#End Region

#Region "Private Sub ShowWarehouseInfo..."

    Private Sub ShowWarehouseInfo()

        ' Both fields are cleared first, so a supplier number with no match leaves them empty
        ' rather than showing the previous supplier's data.
        WebsiteTextBox.Text = ""
        EMailTextBox.Text = ""
        Dim drr As DataRow

        Try
            For Each drr In Me.StoreDataSetProducts.Supplier.Rows
                Try
                    ' Supplier numbers are compared as text against the trimmed box value; the
                    ' first matching row wins and ends the search.
                    If drr.Item("SupplierNo").ToString = SupplierNoTextBox.Text.Trim Then
                        WebsiteTextBox.Text = drr.Item("Homepage").ToString
                        EMailTextBox.Text = drr.Item("EMail").ToString
                        Exit Sub
                    End If

                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception

        End Try


    End Sub

#End Region

#Region "Private Sub ProductsBindingNavigatorSaveItem..."

    ''' <summary>
    ''' No Handles clause is attached here, so this runs only if it is wired up elsewhere; the save
    ''' order matches FormClosing.
    ''' </summary>
    Private Sub ProductsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ProductsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)

    End Sub

#End Region

#Region "Private Sub ButtonClose_Click(ByVal sender As..."

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click

        Me.Close()

    End Sub

#End Region

#Region "Private Sub ButtonSave_Click(ByVal sender As..."

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        Try
            ' A False result stops the save. If the check itself throws, the exception is
            ' swallowed and the save goes ahead.
            If ArticleCanBeSaved() = False Then Exit Sub
        Catch ex As Exception

        End Try

        Try
            Me.Validate()
            Me.ProductsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exiting here keeps the success message and the refreshes from running after a failed
            ' write.
            Exit Sub
        End Try


        Try
            RefreshFormat()
        Catch ex As Exception

        End Try

        Try
            RefreshFillBoxAuflistung()
        Catch ex As Exception

        End Try

        Dim strArtNr As String = ""
        ' The value of cell index 1 of the current row is used as the caption of the confirmation
        ' box; with no current row the caption stays empty.
        If ProductsDataGridView.CurrentRow IsNot Nothing Then strArtNr = ProductsDataGridView.CurrentRow.Cells(1).Value.ToString

        Try
            FORM_MAIN.CountArticles()

        Catch ex As Exception

        End Try


        MessageBox.Show(FORM_MAIN.rm.GetString("String1"), strArtNr, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

#Region "Private Sub ButtonNewItem_Click(ByVal sender As..."

    Private Sub ButtonNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewItem.Click

        Try
            ' A record that has a number but no name is treated as an unfinished new record. The
            ' user is sent to the name field instead of adding another row.
            If NameTextBox.Text = String.Empty And NoTextBox.Text <> String.Empty Then
                TabControlItems.SelectedIndex = 1
                NameTextBox.Focus()
                MsgBox(FORM_MAIN.rm.GetString("String9"))

                Exit Sub
            End If
        Catch ex As Exception

        End Try

        Try
            TabControlItems.SelectedIndex = 1

        Catch ex As Exception

        End Try

        Try
            ' Adding a new row through the navigator moves the bindings to it, so the fields set
            ' below land in the new record.
            BindingNavigatorAddNewItem.PerformClick()
        Catch ex As Exception

        End Try


        Try
            ' Runs after AddNew so that the next free number is written into the new row's bound
            ' number box.
            ShowMaxNumber()
        Catch ex As Exception

        End Try

        'Try ... Catch wegen Fehlermeldung: gültige aktuelle Zeile zu setzen, fehlgeschlagen, da keine gültige Datenzeile oder kein DataGridViewRow): "1974-05-01" wird von bis nicht unterstützt
        'Weil RegDateDateTimePicker.MinDate = #1974-05-01#

        Try
            ' Going to yesterday (or to tomorrow if that date is rejected) and then to today
            ' ensures the last assignment differs from the current value. The picker therefore
            ' raises its change event and today reaches the new row.
            RegDateDateTimePicker.Value = Today.AddDays(-1)

        Catch ex As Exception
            RegDateDateTimePicker.Value = Today.AddDays(1)
        End Try

        Try
            RegDateDateTimePicker.Value = Today
        Catch ex As Exception
        End Try

        Try
            RefreshFillBoxAuflistung()
        Catch ex As Exception

        End Try


        Try
            ' Unchecking and then checking makes the state change whatever it was before, so
            ' change handlers run and the new record ends up checked; the same holds for YesNo1
            ' below.
            DisplayWarehouseCheckBox.Checked = False
            DisplayWarehouseCheckBox.Checked = True
        Catch ex As Exception

        End Try

        Try
            YesNo1CheckBox.Checked = False
            YesNo1CheckBox.Checked = True
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Private Sub ShowMaxNumber()"

    ''' <summary>
    ''' Scans column index 1 of every Products row for the highest value and puts that value plus
    ''' one in the number box. Values that cannot be read as Integer, such as DBNull, count as 0.
    ''' For example, rows 3, 7 and DBNull give 8, and an empty table gives 1.
    ''' </summary>
    Private Sub ShowMaxNumber()

        Dim intNo As Integer = 0
        Dim intMaxNo As Integer = 0
        Dim dtbarticles As DataTable
        Dim dtrarticles As DataRow

        dtbarticles = Me.StoreDataSetProducts.Tables("Products")

        For Each dtrarticles In dtbarticles.Rows

            Try
                intNo = dtrarticles(1)
            Catch ex As Exception
                intNo = 0
            End Try

            Try
                If intNo > intMaxNo Then intMaxNo = intNo

            Catch ex As Exception

            End Try

        Next

        ' At Integer.MaxValue the addition overflows and throws, which the Try in
        ' ButtonNewItem_Click absorbs.
        NoTextBox.Text = intMaxNo + 1

    End Sub

#End Region

#Region "Private Sub ButtonDelete_Click(ByVal sender As..."

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

        Dim strArtNr As String = ""
        If ProductsDataGridView.CurrentRow Is Nothing Then Exit Sub
        strArtNr = ProductsDataGridView.CurrentRow.Cells(1).Value.ToString

        ' Only Yes deletes; No, or closing the box any other way, leaves the record untouched.
        Select Case MessageBox.Show(FORM_MAIN.rm.GetString("String53"), strArtNr, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Case System.Windows.Forms.DialogResult.Yes
                Try
                    ' Delete, EndEdit and UpdateAll together write the removal to the database at
                    ' once. Mono's BindingSource lands one row further on than .NET after the
                    ' removal (its grid does not): the position is set back to the row's place.
                    Dim position As Integer = ProductsBindingSource.Position
                    BindingNavigatorDeleteItem.PerformClick()
                    ' Math.Min keeps the position within range when the last row was deleted. For
                    ' example, with 5 rows and position 4 deleted, Count becomes 4 and the
                    ' position becomes 3.
                    ProductsBindingSource.Position = Math.Min(position, ProductsBindingSource.Count - 1)
                    Me.ProductsBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)
                Catch ex As Exception
                    ' On failure the method ends here, so the position text and the article count
                    ' are not refreshed.
                    MessageBox.Show(ex.Message, strArtNr, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try
            Case System.Windows.Forms.DialogResult.No
                Exit Sub
            Case Else
                Exit Sub
        End Select

        Try
            ' The position is shown 1-based; for example, position 2 of 10 rows shows "3 / 10".
            TextBoxPosition.Text = ProductsBindingSource.Position + 1 & " / " & ProductsBindingSource.Count
        Catch ex As Exception

        End Try

        Try
            ' Lets the main form recount its articles after the deletion.
            FORM_MAIN.CountArticles()
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Private Sub ButtonFirst_Click(ByVal sender As..."

    Private Sub ButtonFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFirst.Click

        Try
            ' Each navigation button forwards to the navigator's matching item and then calls
            ' RefreshFormat, which runs even when the move fails.
            BindingNavigatorMoveFirstItem.PerformClick()
        Catch ex As Exception

        End Try

        ' Aktualisierung mit Formatierung bei Datenbewegung
        RefreshFormat()

    End Sub

#End Region

#Region "Private Sub ButtonPrevious_Click(ByVal sender As..."

    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click

        Try
            BindingNavigatorMovePreviousItem.PerformClick()

        Catch ex As Exception

        End Try

        ' Aktualisierung mit Formatierung bei Datenbewegung
        RefreshFormat()

    End Sub

#End Region

#Region "Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click"

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        Try
            BindingNavigatorMoveNextItem.PerformClick()

        Catch ex As Exception

        End Try

        ' Aktualisierung mit Formatierung bei Datenbewegung
        RefreshFormat()

    End Sub

#End Region

#Region "Private Sub ButtonMoveLast_Click(ByVal sender As..."

    Private Sub ButtonMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveLast.Click

        Try
            BindingNavigatorMoveLastItem.PerformClick()

        Catch ex As Exception

        End Try

        ' Aktualisierung mit Formatierung bei Datenbewegung
        RefreshFormat()

    End Sub

#End Region


#Region "Private Sub LinkLabelImage1_Click(ByVal sender..."

    Private Sub LinkLabelImage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabelImage1.Click
        ' A single click only shows the first picture, while a double-click on the same label
        ' calls ChangeImage1.
        ShowImage1()

    End Sub

#End Region

#Region "Private Sub LinkLabelImage1_DoubleClick(ByVal sender..."

    Private Sub LinkLabelImage1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabelImage1.DoubleClick
        ChangeImage1()


    End Sub

#End Region

#Region "Private Sub LinkLabelImage2_Click(ByVal sender..."

    Private Sub LinkLabelImage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabelImage2.Click

        ShowImage2()

    End Sub

#End Region

#Region "Private Sub LinkLabelImage2_DoubleClick(ByVal sender..."

    Private Sub LinkLabelImage2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabelImage2.DoubleClick
        ChangeImage2()

    End Sub

#End Region

#Region "Private Sub ArticleOrServiceComboBox_SelectedIndexChanged..."

    Private Sub ArticleOrServiceComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the exact text "Service" hides the warehouse tabs; any other text shows them. No
        ' Handles clause is attached here.
        If ArtOrServComboBox.Text = "Service" Then
            TabControlWarehouse.Visible = False
        Else
            TabControlWarehouse.Visible = True
        End If
    End Sub

#End Region

#Region "Private Sub ProductsBindingNavigatorSaveItem_Click_1..."

    Private Sub ProductsBindingNavigatorSaveItem_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ProductsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)

    End Sub

#End Region

#Region "Private Sub ProductsBindingNavigatorSaveItem_Click_2..."

    ''' <summary>
    ''' This is the only one of the three save handlers wired to the navigator's save button by
    ''' Handles.
    ''' </summary>
    Private Sub ProductsBindingNavigatorSaveItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ProductsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)

    End Sub

#End Region

#Region "Private Sub RadioButtonImg2_Click(ByVal sender..."

    Private Sub RadioButtonImg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonImg2.Click

        ShowImage2()

    End Sub

#End Region

#Region "Private Sub RadioButtonImg1_Click(ByVal sender..."

    Private Sub RadioButtonImg1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonImg1.Click

        ShowImage1()

    End Sub

#End Region

#Region "Private Sub PictureBoxLarge_Click(ByVal sender..."

    Private Sub PictureBoxLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxLarge.Click

        ' Any error from the zoom view is swallowed, so clicking the picture never interrupts the
        ' dialog.
        Try
            ShowZoomImage()
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
