' Handles the product dialog's pictures, supplier web link, record-position refresh, lookup lists
' and Enter-key field navigation. When a picture is changed, a file chosen in the dialog is loaded
' into an in-memory copy and copied into the image folder. Only its bare file name is written to
' the Image1 or Image2 column of the Products row whose [No] matches the form, and the grid's
' current row gets the same value so the grid and the database agree. When the binding position
' moves, the counter, warehouse panel, progress bar, stock list, large picture and warehouse info
' are refreshed. The fill routines rebuild combo lists from the loaded dataset tables.
Imports System.IO
Imports System.Data.OleDb
Imports System.Net.Mail
Imports MyBusiness.Ex_DataGridView
Imports System.Text

Partial Public Class DialogProducts
    Inherits System.Windows.Forms.Form

#Region "Picture"
    ''' <summary>
    ''' Works as a toggle. If the zoom window is open, it is closed and disposed. Otherwise it is
    ''' shown holding the same Image object that the large picture box currently displays.
    ''' </summary>
    Private Sub ShowZoomImage()
        Try
            If FormZoomPicture.Visible Then
                Try
                    FormZoomPicture.Close()
                    FORM_MAIN.RefreshDisplay()
                Catch ex As Exception
                End Try
                Try
                    FormZoomPicture.Dispose()
                Catch ex As Exception
                End Try
            Else
                FormZoomPicture.PictureBox1.Image = PictureBoxLarge.Image
                FormZoomPicture.Show()
                FormZoomPicture.Activate()
            End If
        Catch ex As Exception
        End Try
    End Sub
	
	Private Sub ChangeImage1()
        Try
            ' These settings are applied in their own Try, so a bad image path setting does not
            ' stop the dialog from opening. Clearing FileName keeps the last choice from being
            ' preselected.
            OpenFileDialogImage.InitialDirectory = My.Settings.ImagePath
            OpenFileDialogImage.FileName = ""
        Catch ex As Exception
        End Try
        Try
            If OpenFileDialogImage.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The old image is captured before it is replaced, so it can be disposed once the
                ' box no longer refers to it.
                Dim OldImage As Image = PictureBoxLarge.Image
                ' Image.FromFile keeps the file open until the image is disposed. Copying it into
                ' a new Bitmap and disposing the loaded image releases the source file before
                ' CopyImage reads it.
                Using LoadedImage As Image = Image.FromFile(OpenFileDialogImage.FileName)
                    PictureBoxLarge.Image = New Bitmap(LoadedImage)
                End Using
                DisposeImage(OldImage)
                PictureBoxLarge.SizeMode = PictureBoxSizeMode.Zoom

                ' Only the name is kept, without the folder. For example, a file chosen from
                ' C:\Pics\chair.jpg is stored as "chair.jpg" and copied to ImagePath\chair.jpg. A
                ' file with the same name from another folder overwrites the copy already in the
                ' image folder.
                Dim ThumbNailFile As String
                Dim fi As FileInfo
                fi = New FileInfo(OpenFileDialogImage.FileName)
                ThumbNailFile = fi.Name

                'copy image to image path
                Try
                    ' A failed copy is ignored, and the database is still updated with the name.
                    CopyImage(OpenFileDialogImage.FileName, ThumbNailFile)
                Catch ex As Exception
                End Try

                'save to DB
                Try
                    ' The connection is opened only when it is closed, because opening an already
                    ' open connection throws. The Finally below closes it in every case.
                    If Me.OleDbConnection1.State = ConnectionState.Closed Then
                        Me.OleDbConnection1.Open()
                    End If
                    Dim SqlString As String

                    ' OleDb uses positional ? placeholders, so the parameters must be added in the
                    ' same order as the placeholders. The "@" names are not used for matching.
                    SqlString = "UPDATE Products SET Image1 = ? WHERE [No] = ?"
                    Using UpdateCommand As New OleDbCommand(SqlString, Me.OleDbConnection1)
                        UpdateCommand.Parameters.AddWithValue("@Image1", ThumbNailFile)
                        UpdateCommand.Parameters.AddWithValue("@No", NoTextBox.Text)
                        UpdateCommand.ExecuteNonQuery()
                    End Using

                Catch ex As Exception
                    ' On failure the error is shown and the picture is reloaded from the record,
                    ' so the box matches what is stored. Exit Sub skips the grid update, but the
                    ' Finally still closes the connection.
                    MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ShowImage1()
                    Exit Sub
                Finally
                    Me.OleDbConnection1.Close()
                End Try

                Try
                    ' This throws when the grid has no current row, and that case is ignored.
                    ProductsDataGridView.CurrentRow.Cells("Image1").Value = ThumbNailFile
                Catch ex As Exception
                End Try

                Try
                    ' Preview thumbnails are rebuilt only when the setting is on.
                    If My.Settings.ShowThumbnailImages = True Then
                        Try
                            'load thumbnail images from temp path
                            ShowPreviewImages()

                        Catch ex As Exception
                        End Try
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
	
	''' <summary>
	''' Runs the same sequence as ChangeImage1, but reads and writes the Image2 column.
	''' </summary>
	Private Sub ChangeImage2()
        Try
            OpenFileDialogImage.InitialDirectory = My.Settings.ImagePath
            OpenFileDialogImage.FileName = ""
        Catch ex As Exception
        End Try
        Try
            If OpenFileDialogImage.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim OldImage As Image = PictureBoxLarge.Image
                Using LoadedImage As Image = Image.FromFile(OpenFileDialogImage.FileName)
                    PictureBoxLarge.Image = New Bitmap(LoadedImage)
                End Using
                DisposeImage(OldImage)
                PictureBoxLarge.SizeMode = PictureBoxSizeMode.Zoom

                Dim ThumbNailFile As String
                Dim fi As FileInfo
                fi = New FileInfo(OpenFileDialogImage.FileName)
                ThumbNailFile = fi.Name

                'copy image to image path
                Try
                    CopyImage(OpenFileDialogImage.FileName, ThumbNailFile)
                Catch ex As Exception
                End Try

                'save to DB
                Try
                    If Me.OleDbConnection1.State = ConnectionState.Closed Then
                        Me.OleDbConnection1.Open()
                    End If
                    Dim SqlString As String

                    SqlString = "UPDATE Products SET Image2 = ? WHERE [No] = ?"
                    Using UpdateCommand As New OleDbCommand(SqlString, Me.OleDbConnection1)
                        UpdateCommand.Parameters.AddWithValue("@Image2", ThumbNailFile)
                        UpdateCommand.Parameters.AddWithValue("@No", NoTextBox.Text)
                        UpdateCommand.ExecuteNonQuery()
                    End Using

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Reloads the second picture from the record after a failed update, so the box
                    ' shows the stored state again.
                    ShowImage2()
                    Exit Sub
                Finally
                    Me.OleDbConnection1.Close()
                End Try

                Try
                    ProductsDataGridView.CurrentRow.Cells("Image2").Value = ThumbNailFile

                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
	
	''' <summary>
	''' Clears the Image1 name in the database for the current [No]. Any database error is silently
	''' ignored, and the connection is closed afterwards.
	''' </summary>
	Private Sub RemoveImage1()
        OpenFileDialogImage.InitialDirectory = My.Settings.ImagePath

        'save to DB
        Try
            If Me.OleDbConnection1.State = ConnectionState.Closed Then
                Me.OleDbConnection1.Open()
            End If
            Dim SqlString As String

            SqlString = "UPDATE Products SET Image1 = ''" _
                            & " WHERE [No] = ?"
            Using UpdateCommand As New OleDbCommand(SqlString, Me.OleDbConnection1)
                UpdateCommand.Parameters.AddWithValue("@No", NoTextBox.Text)
                UpdateCommand.ExecuteNonQuery()
            End Using

        Catch ex As Exception
        Finally
            Me.OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Clears Image2 by passing an empty string as a parameter. Errors are ignored and the
    ''' connection is always closed.
    ''' </summary>
    Private Sub RemoveImage2()
        Try
            If Me.OleDbConnection1.State = ConnectionState.Closed Then
                Me.OleDbConnection1.Open()
            End If
            Using UpdateCommand As New OleDbCommand("UPDATE Products SET Image2 = ? WHERE [No] = ?", Me.OleDbConnection1)
                UpdateCommand.Parameters.AddWithValue("@Image2", String.Empty)
                UpdateCommand.Parameters.AddWithValue("@No", NoTextBox.Text)
                UpdateCommand.ExecuteNonQuery()
            End Using
        Catch ex As Exception
        Finally
            Me.OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The picture box's menu works on the picture its radio button shows.
    ''' </summary>
    Private Sub ChangePictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePictureToolStripMenuItem.Click
        ' Any state other than RadioButtonImg2 checked acts on Image1.
        If RadioButtonImg2.Checked Then
            ChangeImage2()
        Else
            ChangeImage1()
        End If
    End Sub

    Private Sub RemovePictureToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemovePictureToolStripMenuItem1.Click
        ' Column starts as Image1 and is switched only in the Image2 branch, so the grid cell
        ' cleared below matches the database column just updated.
        Dim Column As String = "Image1"
        If RadioButtonImg2.Checked Then
            RemoveImage2()
            Column = "Image2"
        Else
            RemoveImage1()
        End If
        PictureBoxLarge.Image = Nothing
        Try
            ' The grid row keeps the same value as the database, so a later save does not bring the
            ' picture back.
            ProductsDataGridView.CurrentRow.Cells(Column).Value = String.Empty
        Catch ex As Exception
        End Try
        ' Previews are refreshed here regardless of the ShowThumbnailImages setting.
        ShowPreviewImages()
    End Sub
	
#End Region

#Region "LinkLabelSupplierWeb"
    ''' <summary>
    ''' Opens the supplier website from the website field. With the internal browser setting on, the
    ''' browser window is disposed and shown again, so each click gets a fresh window. Otherwise
    ''' Process.Start hands the text to the system's default handler, and this same internal-browser
    ''' path is used as a fallback if that throws.
    ''' </summary>
    Private Sub LinkLabelSupplierWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSupplierWeb.LinkClicked
        Try
            Dim WebstringWORD As String
            WebstringWORD = Trim(WebsiteTextBox.Text.ToString)
            If My.Settings.UseInternalBrowser = True Then
                Try
                    FormWebBrowser.Dispose()
                Catch ex As Exception
                End Try
                Try
                    FormWebBrowser.Show()
                    FormWebBrowser.ComboBoxURL.Text = WebstringWORD
                Catch ex As Exception
                End Try
                Try
                    Dim uri As New Uri(WebstringWORD)
                    FormWebBrowser.WebBrowser1.Url = uri
                    Try
                        ' Replaces the typed text with the URL as the browser control normalized
                        ' it.
                        FormWebBrowser.ComboBoxURL.Text = FormWebBrowser.WebBrowser1.Url.ToString
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    Try
                        Dim uri As New Uri("http://" & WebstringWORD)
                        FormWebBrowser.WebBrowser1.Url = uri
                    Catch ex10 As Exception
                    End Try
                End Try
            Else
                Try
                    Process.Start(WebstringWORD)
                Catch ex As Exception
                    Try
                        FormWebBrowser.Dispose()
                    Catch ex2 As Exception
                    End Try
                    Try
                        FormWebBrowser.Show()
                        FormWebBrowser.ComboBoxURL.Text = WebstringWORD
                    Catch ex3 As Exception
                    End Try
                    Try
                        Dim uri As New Uri(WebstringWORD)
                        FormWebBrowser.WebBrowser1.Url = uri
                        Try
                            FormWebBrowser.ComboBoxURL.Text = FormWebBrowser.WebBrowser1.Url.ToString
                        Catch ex5 As Exception
                        End Try
                    Catch ex4 As Exception
                        Try
                            Dim uri As New Uri("http://" & WebstringWORD)
                            FormWebBrowser.WebBrowser1.Url = uri
                        Catch ex10 As Exception
                        End Try
                    End Try
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "ProductsBindingSource_PositionChanged "
    Private Sub ProductsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductsBindingSource.PositionChanged
        Try
            ' Position is zero-based. For example, the first of 5 records shows "1 / 5", and an
            ' empty source shows "0 / 0".
            TextBoxPosition.Text = ProductsBindingSource.Position + 1 & " / " & ProductsBindingSource.Count
        Catch ex As Exception
        End Try

        'hides warehouse info for services
        Try
            If My.Settings.HideWHforServices = True Then
                ' Index 2 hides the warehouse panel when the setting is on. Nothing in this
                ' handler shows it again; the checkbox handler does that when the box is checked.
                If ArtOrServComboBox.SelectedIndex = 2 Then
                    DisplayWarehouseCheckBox.Checked = False
                    TabControlWarehouse.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try

        'update progressbar
        Try
            ' Each refresh step has its own Try, so one failure does not stop the steps after it.
            ProgressBarRefresh()
        Catch ex As Exception
        End Try

        'refresh filbox values stock by
        Try
            RefreshFillBoxAuflistung()
        Catch ex As Exception
        End Try

        'update Large Preview Picturebox image1 
        Try
            ' The large preview always shows Image1 after a move, whichever radio button is
            ' selected.
            ShowImage1()
        Catch ex As Exception
        End Try

        'update warehouse info
        Try
            ShowWarehouseInfo()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Calculator"
    Private Sub ButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalc.Click
        Try
            ' Kill throws when the process is not running, and that is ignored. The Finally makes
            ' sure Start is still attempted, so each click leaves exactly one calculator started
            ' from this Process object.
            ProcessCalculator.Kill()
        Catch ex As Exception
        Finally
            Try
                ProcessCalculator.Start()
            Catch ex As Exception
            End Try
        End Try
    End Sub
#End Region

#Region "DisplayWarehouseCheckBox_CheckedChanged"
    Private Sub DisplayWarehouseCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayWarehouseCheckBox.CheckedChanged
        ' The warehouse tabs and the store label/link are shown in turn: one pair is visible when
        ' the box is checked, the other when it is not.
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
    End Sub
#End Region

#Region "CopyImage"
    Private Sub CopyImage(ByVal SourceFile As String, ByVal ImgFileName As String)
        Try
            Dim TargetPath As String
            ' The name is joined with a backslash. For example, an ImagePath of D:\Img and
            ' "chair.jpg" give D:\Img\chair.jpg.
            TargetPath = My.Settings.ImagePath & "\" & ImgFileName
            If SourceFile <> String.Empty Then
                Try
                    ' Overwrite is True, so an existing file with the same name is replaced. When
                    ' source and target are the same path, File.Copy throws, the error is ignored,
                    ' and the file stays as it is.
                    System.IO.File.Copy(SourceFile, TargetPath, True)
                Catch ExError As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "ArticleCanBeSaved"
    ''' <summary>
    ''' Checks the number first and then the name. It stops at the first empty field, showing a
    ''' localized message and focusing that field. Only an exactly empty string fails, so text made
    ''' only of spaces passes.
    ''' </summary>
    Private Function ArticleCanBeSaved() As Boolean
        If NoTextBox.Text = String.Empty Then
            MessageBox.Show(FORM_MAIN.rm.GetString("String12"), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            NoTextBox.Focus()
            Return False
        End If

        If NameTextBox.Text = String.Empty Then
            MessageBox.Show(FORM_MAIN.rm.GetString("String13"), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            NameTextBox.Focus()
            Return False
        End If

        Return True

    End Function
#End Region

#Region "LinkLabelAccountServer_LinkClicked"
    Private Sub LinkLabelAccountServer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAccountServer.LinkClicked
        Try
            Process.Start(My.Settings.MyHomepage)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "NoTextBox_KeyDown"
    Private Sub NoTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NoTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            GroupComboBox.Focus()
        End If
    End Sub
#End Region

#Region "FillGroupComboBox"
    ''' <summary>
    ''' Rebuilds the group list in both the editing box and the filter box from the Products rows
    ''' already loaded. A leading empty entry lets the user pick no group.
    ''' </summary>
    Private Sub FillGroupComboBox()
        GroupComboBox.Items.Clear()
        Me.GroupComboBoxFilter.Items.Clear()
        Dim GroupName As String
        GroupName = String.Empty
        Dim strDataTable As DataTable = Me.StoreDataSetProducts.Tables("Products")
        GroupComboBox.Items.Add("")
        GroupComboBoxFilter.Items.Add("")
        For Each cRow As DataRow In strDataTable.Rows
            GroupName = cRow("Group").ToString
            If GroupName <> String.Empty Then
                Try
                    ' Removing before adding keeps each group only once and moves it to the end.
                    ' For example, rows A, B, A give "", A and then "", A, B and then "", B, A.
                    ' Removing an item that is not in the list does nothing. Matching is
                    ' case-sensitive.
                    GroupComboBox.Items.Remove(GroupName)
                Catch ex As Exception
                End Try
                Try
                    GroupComboBoxFilter.Items.Remove(GroupName)
                Catch ex As Exception
                End Try

                GroupComboBox.Items.Add(GroupName)
                GroupComboBoxFilter.Items.Add(GroupName)
            End If
        Next
    End Sub
#End Region

#Region "FillUnitsComboBox"
    ''' <summary>
    ''' Follows the same remove-then-add pattern on the Units column, so each unit appears once,
    ''' placed by its last occurrence.
    ''' </summary>
    Private Sub FillUnitsComboBox()
        UnitsComboBox.Items.Clear()
        Dim GroupName As String
        GroupName = String.Empty
        Dim strDataTable As DataTable = Me.StoreDataSetProducts.Tables("Products")
        UnitsComboBox.Items.Add("")
        For Each cRow As DataRow In strDataTable.Rows
            GroupName = cRow("Units").ToString
            If GroupName <> String.Empty Then
                Try
                    UnitsComboBox.Items.Remove(GroupName)
                Catch ex As Exception
                End Try
                UnitsComboBox.Items.Add(GroupName)
            End If
        Next
    End Sub
#End Region

#Region "FillTaxRateComboBox"
    Private Sub FillTaxRateComboBox()
        TaxRateComboBox.Items.Clear()

        Try
            Dim strDataTable As DataTable = Me.StoreDataSetVAT.Tables("VAT")
            For Each cRow As DataRow In strDataTable.Rows
                Try
                    ' The row is tested on VATPercent, but the text added is the row's second
                    ' column. Duplicates are not removed here.
                    If Not cRow("VATPercent").ToString = "" Then
                        TaxRateComboBox.Items.Add(cRow(1).ToString)
                    End If
                Catch ex As Exception
                End Try
            Next

            Dim ZeroVAT As Boolean
            ZeroVAT = False
            For Each cRow As DataRow In strDataTable.Rows
                Try
                    ' This is a late-bound comparison. A DBNull value throws, and that row is
                    ' skipped by the Catch. Once a zero rate is found, Exit For leaves ZeroVAT
                    ' True.
                    If cRow("VATPercent") = 0 Then
                        ZeroVAT = True
                        Exit For
                    Else
                        ZeroVAT = False
                    End If
                Catch ex As Exception
                End Try
            Next

            ' A "0" entry is added only when no VAT row has a zero rate, so the list always offers
            ' zero.
            If ZeroVAT = False Then
                TaxRateComboBox.Items.Add("0")
            End If

            ' Sorting is by text, so "10" comes before "7".
            TaxRateComboBox.Sorted = True
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "FillSupplierNameComboBox"
    ''' <summary>
    ''' Fills the supplier names from the Supplier table of the same dataset, using the
    ''' remove-then-add pattern so each name appears once. It is Public so it can be called from
    ''' outside the form.
    ''' </summary>
    Public Sub FillSupplierNameComboBox()
        'SupplierNameComboBox
        SupplierNameComboBox.Items.Clear()
        Dim strl As String
        strl = String.Empty
        Dim strDataTable As DataTable = Me.StoreDataSetProducts.Tables("Supplier")
        SupplierNameComboBox.Items.Add("")
        For Each cRow As DataRow In strDataTable.Rows
            strl = cRow("SupplierName").ToString
            If strl <> String.Empty Then
                Try
                    SupplierNameComboBox.Items.Remove(strl)
                Catch ex As Exception
                End Try
                SupplierNameComboBox.Items.Add(strl)
            End If
        Next
    End Sub
#End Region

#Region "FillWarehouseComboBox"
    ''' <summary>
    ''' Fills the warehouse list from the Warehouse column of Products, one entry per distinct name,
    ''' with a leading empty entry.
    ''' </summary>
    Public Sub FillWarehouseComboBox()
        WarehouseComboBox.Items.Clear()
        Dim strl As String
        strl = String.Empty
        Dim strDataTable As DataTable = Me.StoreDataSetProducts.Tables("Products")
        WarehouseComboBox.Items.Add("")
        For Each cRow As DataRow In strDataTable.Rows
            strl = cRow("Warehouse").ToString
            If strl <> String.Empty Then
                Try
                    WarehouseComboBox.Items.Remove(strl)
                Catch ex As Exception
                End Try
                WarehouseComboBox.Items.Add(strl)
            End If
        Next
    End Sub
#End Region

#Region "GroupComboBox_KeyDown"
    Private Sub GroupComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GroupComboBox.KeyDown
        ' Enter moves focus along a fixed chain: No → Group → registration date → serial number →
        ' name.
        If e.KeyCode = Keys.Enter Then
            RegDateDateTimePicker.Focus()
        End If
    End Sub
#End Region

#Region "RegDateDateTimePicker_KeyDown"
    Private Sub RegDateDateTimePicker_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RegDateDateTimePicker.KeyDown
        If e.KeyCode = Keys.Enter Then
            SerialNoTextBox.Focus()
        End If
    End Sub
#End Region

#Region "SerialNoTextBox_KeyDown"
    Private Sub SerialNoTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SerialNoTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            NameTextBox.Focus()
        End If
    End Sub
#End Region

#Region "ArtOrServComboBox_KeyDown"
    Private Sub ArtOrServComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ArtOrServComboBox.KeyDown
        ' Enter on the article/service box moves on to the description.
        If e.KeyCode = Keys.Enter Then
            DescriptionTextBox.Focus()
        End If
    End Sub
#End Region

#Region "DescriptionTextBox_KeyDown"
    ''' <summary>
    ''' This handler is empty, so Enter in the description field keeps its default behavior.
    ''' </summary>
    Private Sub DescriptionTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DescriptionTextBox.KeyDown
    End Sub
#End Region

#Region "SalesPriceGrossTextBox_KeyDown"
    Private Sub SalesPriceGrossTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SalesPriceGrossTextBox.KeyDown
        ' The price chain runs gross price → units → tax amount → tax rate → net price → purchase
        ' price → minimum → maximum.
        If e.KeyCode = Keys.Enter Then
            UnitsComboBox.Focus()
        End If
    End Sub
#End Region

#Region "UnitsComboBox_KeyDown"
    Private Sub UnitsComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitsComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            TaxAmountTextBox.Focus()
        End If
    End Sub
#End Region

#Region "TaxAmountTextBox_KeyDown"
    Private Sub TaxAmountTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TaxAmountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            TaxRateComboBox.Focus()
        End If
    End Sub
#End Region

#Region "TaxRateComboBox_KeyDown"
    Private Sub TaxRateComboBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TaxRateComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SalesPriceNetTextBox.Focus()
        End If
    End Sub
#End Region

#Region "SalesPriceNetTextBox_KeyDown"
    Private Sub SalesPriceNetTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SalesPriceNetTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            PurchasePriceTextBox.Focus()
        End If
    End Sub
#End Region

#Region "PurchasePriceTextBox_KeyDown"
    Private Sub PurchasePriceTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PurchasePriceTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SalesPriceMinTextBox.Focus()
        End If
    End Sub
#End Region

#Region "SalesPriceMinTextBox_KeyDown"
    Private Sub SalesPriceMinTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SalesPriceMinTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SalesPriceMaxTextBox.Focus()
        End If
    End Sub
#End Region

#Region "SalesPriceMaxTextBox_KeyDown"
    Private Sub SalesPriceMaxTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SalesPriceMaxTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the maximum price wraps back to the product number, closing the loop.
            NoTextBox.Focus()
        End If
    End Sub
#End Region

#Region "WarehouseTextBox_KeyDown"
    ''' <summary>
    ''' Although named WarehouseTextBox_KeyDown, this handles WarehouseComboBox. It starts the stock
    ''' chain: warehouse → stock max → UserTextBox2 → stock min → UserDateTimePicker → stock.
    ''' </summary>
    Private Sub WarehouseTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WarehouseComboBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            StockMaxTextBox.Focus()
        End If
    End Sub
#End Region

#Region "StockMaxTextBox_KeyDown"
    Private Sub StockMaxTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StockMaxTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            UserTextBox2.Focus()
        End If
    End Sub
#End Region

#Region "UserTextBox2_KeyDown"
    Private Sub UserTextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserTextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            StockMinTextBox.Focus()
        End If
    End Sub
#End Region

#Region "StockMinTextBox_KeyDown"
    Private Sub StockMinTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StockMinTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            UserDateTimePicker.Focus()
        End If
    End Sub
#End Region

#Region "UserDateTimePicker_KeyDown"
    Private Sub UserDateTimePicker_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UserDateTimePicker.KeyDown
        ' The stock field is the end of this chain.
        If e.KeyCode = Keys.Enter Then
            StockTextBox.Focus()
        End If
    End Sub
#End Region

End Class
