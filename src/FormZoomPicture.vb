' Shows an enlarged picture in a resizable window and lets the user copy it to the clipboard, save
' it as JPEG, preview it, set up the page and print it. The window size is written to My.Settings
' on close and read back on load. Every print path sets PrintDocument1's name to FileName and
' starts a print or preview, which raises PrintPage. PrintPage draws a text block built from the
' product dialog's fields and the current time, then the picture below it. Most handlers swallow
' exceptions silently; only saving and the plain print menu item show a message.
Option Explicit On

Public Class FormZoomPicture

    ''' <summary>
    ''' Set to "Picture" on load and used as the print document name and as the base of the
    ''' suggested save name.
    ''' </summary>
    Dim FileName As String

    Private Sub FormZoomPicture_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            ' Stored on every close, so the next load restores the last size.
            My.Settings.FormZoomPictureHeight = Me.Height
            My.Settings.FormZoomPictureWidth = Me.Width

        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormZoomPicture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Center
        Dim CompareLocation As Point = New Point(0, 0)
        ' A location of (0,0) is treated as "no position given", so only then is the form
        ' centered.
        If Me.Location = CompareLocation Then
            Me.CenterToScreen()
        End If

        Try
            ' If reading the settings fails, the designer size is kept.
            Me.Height = My.Settings.FormZoomPictureHeight
            Me.Width = My.Settings.FormZoomPictureWidth
        Catch ex As Exception
        End Try

        FileName = "Picture"
    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' The form is closed before the main form is asked to refresh its display.
            Me.Close()
            FORM_MAIN.RefreshDisplay()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPreview.Click

        Try
            ' If the preview dialog has no document assigned, this line throws and the preview is
            ' silently skipped.
            Me.PrintPreviewDialog1.Document.DocumentName = FileName
            Me.PrintPreviewDialog1.Width = 500
            Me.PrintPreviewDialog1.Height = 500
            Me.PrintPreviewDialog1.ShowDialog()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub ButtonClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClipboard.Click
        Try
            ' With no image loaded this throws, so the copy sound plays only after a successful
            ' copy.
            Clipboard.SetImage(PictureBox1.Image)
            My.Computer.Audio.Play(My.Resources.SoundCopytoClipboard, AudioPlayMode.Background)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSave.Click

        Try
            ' Suggests "Picture.jpg"; the file is always written as JPEG whatever extension the
            ' user types.
            Me.SaveFileDialog1.FileName = FileName & ".jpg"
            Dim dlgResult As DialogResult = Me.SaveFileDialog1.ShowDialog()

            If dlgResult = Windows.Forms.DialogResult.OK Then
                Try
                    ' The inner handler reports save errors to the user, while dialog errors fall
                    ' to the silent outer handler.
                    PictureBox1.Image.Save(Me.SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        Catch ex As Exception
        End Try

    End Sub


    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        Try
            Me.PageSetupDialog1.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        Try
            Me.PrintDocument1.DocumentName = FileName
            ' Prints straight away without a printer dialog; errors are ignored, unlike the print
            ' menu item.
            Me.PrintDocument1.Print()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Draws a single page, since HasMorePages is never set: the text block at (55,40), then the
    ''' framed picture below it.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Try

            Dim blnIsLandscape As Boolean = True

            'Default width and height
            Dim Height As Integer = 50
            ' These 50 by 50 fallbacks apply only when the image is missing, and then DrawImage
            ' fails and is caught, so no picture or frame is printed.
            Dim Width As Integer = 50

            Try
                ' The picture is drawn at its pixel size as page units, with no scaling to fit the
                ' page.
                Height = PictureBox1.Image.Height
                Width = PictureBox1.Image.Width
            Catch ex As Exception
            End Try

            ' NO
            Dim DialogNo As String = String.Empty
            ' The text comes from whatever the product dialog's controls hold at print time.
            DialogNo = MyBusiness.DialogProducts.NoTextBox.Text

            'Name
            Dim DialogName As String = String.Empty
            DialogName = MyBusiness.DialogProducts.NameTextBox.Text

            'Description
            Dim DialogDescription As String = String.Empty
            DialogDescription = MyBusiness.DialogProducts.DescriptionTextBox.Text
            Try
                ' Example: a 100-character description gives FinalTextLength 20, so Remove(80, 20)
                ' keeps the first 80 characters, trims them and appends " . . . ". Descriptions of
                ' 80 characters or fewer are printed unchanged.
                If DialogDescription.Length > 80 Then
                    Try
                        Dim FinalTextLength As Integer = DialogDescription.Length - 80
                        DialogDescription = DialogDescription.Remove(80, FinalTextLength).Trim & " . . . "
                    Catch ex1 As Exception
                        MsgBox(ex1.Message)
                    End Try
                End If

            Catch ex2 As Exception

            End Try


            ' Sales Price Gross
            Dim DialogSalesPriceGross As String = String.Empty
            DialogSalesPriceGross = MyBusiness.DialogProducts.SalesPriceGrossTextBox.Text

            ' Tax
            Dim DialogTax As String = String.Empty
            DialogTax = MyBusiness.DialogProducts.TaxRateComboBox.Text
            ' An empty tax rate stays empty, so no bare "%" is printed; "19" becomes "19 %".
            If Not DialogTax = String.Empty Then
                DialogTax = DialogTax & " %"
            End If


            ' Sales Price Net
            Dim DialogSalesPriceNet As String = String.Empty
            DialogSalesPriceNet = MyBusiness.DialogProducts.SalesPriceNetTextBox.Text

            ' Now
            Dim aktuellesDatum As DateTime
            ' Printed through DateTime's default string conversion, so its format follows the
            ' current culture.
            aktuellesDatum = Now

            Try
                ' The 4 mm font is disposed when the Using block ends.
                Using PrintFont As New Font("Arial", 4, FontStyle.Regular, GraphicsUnit.Millimeter)
                ' Only "de" and "de-DE" get German labels; every other setting value gets the same
                ' English text as "en".
                Select Case My.Settings.Language
                    Case "en", "en-EN"
                        e.Graphics.DrawString("MY BUSINESS MANAGER" & ControlChars.NewLine & ControlChars.NewLine & "# " & DialogNo & " - " & DialogName & ControlChars.NewLine & ControlChars.NewLine & DialogDescription & ControlChars.NewLine & ControlChars.NewLine & "Sales Price Gross:  " & DialogSalesPriceGross & ControlChars.NewLine & "Tax: " & DialogTax & ControlChars.NewLine & "Sales Price Net: " & DialogSalesPriceNet & ControlChars.NewLine & ControlChars.NewLine & aktuellesDatum, PrintFont, Brushes.Black, 55, 40)
                    Case "de", "de-DE"
                        e.Graphics.DrawString("MY BUSINESS MANAGER" & ControlChars.NewLine & ControlChars.NewLine & "# " & DialogNo & " - " & DialogName & ControlChars.NewLine & ControlChars.NewLine & DialogDescription & ControlChars.NewLine & ControlChars.NewLine & "Brutto: " & DialogSalesPriceGross & ControlChars.NewLine & "Steuer: " & DialogTax & ControlChars.NewLine & "Netto: " & DialogSalesPriceNet & ControlChars.NewLine & ControlChars.NewLine & aktuellesDatum, PrintFont, Brushes.Black, 55, 40)
                    Case Else
                        e.Graphics.DrawString("MY BUSINESS MANAGER" & ControlChars.NewLine & ControlChars.NewLine & "# " & DialogNo & " - " & DialogName & ControlChars.NewLine & ControlChars.NewLine & DialogDescription & ControlChars.NewLine & ControlChars.NewLine & "Sales Price Gross:  " & DialogSalesPriceGross & ControlChars.NewLine & "Tax: " & DialogTax & ControlChars.NewLine & "Sales Price Net: " & DialogSalesPriceNet & ControlChars.NewLine & ControlChars.NewLine & aktuellesDatum, PrintFont, Brushes.Black, 55, 40)
                End Select
                End Using

            Catch ex As Exception
            End Try

            ' Print the picture 
            Try
                ' Orientation is taken from the printer's default page settings. Portrait places
                ' the picture at (55,300), landscape at (60,270).
                Dim landscape As Boolean = Me.PrintDocument1.PrinterSettings.DefaultPageSettings.Landscape
                Using BorderPen As New System.Drawing.Pen(System.Drawing.Color.LightSteelBlue, 0.1F)

                If landscape = False Then

                    e.Graphics.DrawImage(PictureBox1.Image, 55, 300, Width, Height)
                    ' The frame uses the same rectangle as the image, so it outlines it exactly
                    ' with a thin LightSteelBlue line.
                    e.Graphics.DrawRectangle(BorderPen, 55, 300, Width, Height)

                ElseIf landscape = blnIsLandscape Then

                    e.Graphics.DrawImage(PictureBox1.Image, 60, 270, Width, Height)
                    e.Graphics.DrawRectangle(BorderPen, 60, 270, Width, Height)

                End If
                End Using

            Catch ex As Exception
            End Try

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same as the preview button: sets the name, sizes the dialog to 500 by 500 and shows it
    ''' modally.
    ''' </summary>
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Try
            Me.PrintPreviewDialog1.Document.DocumentName = FileName
            Me.PrintPreviewDialog1.Width = 500
            Me.PrintPreviewDialog1.Height = 500
            Me.PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            Me.PrintDocument1.DocumentName = FileName
            ' Unlike the toolbar print button, a printing error is shown to the user here.
            Me.PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PrintDialogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDialogToolStripMenuItem.Click
        Try
            ' Printing starts only when the user confirms with OK; cancelling does nothing.
            If Me.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.PrintDocument1.DocumentName = FileName
                Me.PrintDocument1.Print()
            End If
        Catch ex As Exception
        End Try
    End Sub


End Class
