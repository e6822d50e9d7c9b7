Imports System.IO

Partial Public Class DialogProducts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills the value lists of the combo boxes from the loaded tables and the search box's
    ''' auto-complete list from the product names, as DialogCustomers does for its lists.
    ''' </summary>
    Private Sub RefreshFillBoxAuflistung()
        FillGroupComboBox()
        FillUnitsComboBox()
        FillTaxRateComboBox()
        FillSupplierNameComboBox()
        FillWarehouseComboBox()

        Dim names As New AutoCompleteStringCollection
        For Each row As DataRow In StoreDataSetProducts.Tables("Products").Rows
            names.Add(row("Name").ToString)
        Next
        TextBoxSearch.AutoCompleteCustomSource = names
    End Sub

    ''' <summary>
    ''' Shows the stock of the current product against its maximum stock; LabelOverStocked shows
    ''' when the stock is above that maximum. Without a maximum the bar stays empty.
    ''' </summary>
    Private Sub ProgressBarRefresh()
        Dim stock, stockMax As Double
        Double.TryParse(StockTextBox.Text, stock)
        Double.TryParse(StockMaxTextBox.Text, stockMax)
        If stockMax > 0 Then
            ProgressBar1.Maximum = CInt(Math.Ceiling(stockMax))
            ProgressBar1.Value = CInt(Math.Max(0, Math.Min(stock, ProgressBar1.Maximum)))
        Else
            ProgressBar1.Value = 0
        End If
        LabelOverStocked.Visible = stockMax > 0 AndAlso stock > stockMax
    End Sub

    ''' <summary>
    ''' With ShowThumbnailImages on, puts a thumbnail of each product's first picture
    ''' (My.Settings.ImagePath\Image1) into the grid's ImagePreview column, as wide as the column.
    ''' The file is read into a copy, so it stays free for ChangeImage1 to overwrite.
    ''' </summary>
    Private Sub ShowPreviewImages()
        If Not My.Settings.ShowThumbnailImages Then Exit Sub

        For Each row As DataGridViewRow In ProductsDataGridView.Rows
            If row.IsNewRow Then Continue For
            Dim thumbnail As Image = Nothing
            Dim imageName As String = Convert.ToString(row.Cells("Image1").Value)
            If imageName <> String.Empty Then
                Try
                    Using stream As New FileStream(My.Settings.ImagePath & "\" & imageName, FileMode.Open, FileAccess.Read)
                        Using picture As Image = Image.FromStream(stream)
                            Dim width As Integer = Math.Max(1, ImagePreview.Width)
                            thumbnail = New Bitmap(picture, width, Math.Max(1, picture.Height * width \ picture.Width))
                        End Using
                    End Using
                Catch ex As Exception
                End Try
            End If
            row.Cells("ImagePreview").Value = thumbnail
            If thumbnail IsNot Nothing AndAlso ProductsDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then
                row.Height = Math.Max(row.Height, thumbnail.Height)
            End If
        Next
    End Sub

End Class
