' Creates new Access database files for invoices, offers and delivery notes, lists the existing
' ones, and lets the user choose one as the active invoice database. A new file's name comes from
' the year picker, plus the month picker when it is ticked. That name is shown in
' LabelDatabaseName, and the create methods read it back from there to build the file path. The
' chosen database is shown in LabelSelectedDBName, which CountInvoices and GetInvoicesPeriod use
' the same way, so that label must be set before they run. All database work shares one connection
' and one command object, and each method sets the connection string, opens the connection and
' closes it again.
Imports System.IO
Imports System.Resources
Imports ADOX

Public Class DialogInvoicesDatabase

    ''' <summary>
    ''' Looks up localized message texts by key from the embedded WinFormStrings resources;
    ''' GetString returns Nothing for a key that is not present.
    ''' </summary>
    Private rm As New ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())

    ''' <summary>
    ''' Set by SetNewInvoicesDatabaseName and copied to LabelDatabaseName; the create path is built
    ''' from the label text, not from this field.
    ''' </summary>
    Private NewInvoicesDatabaseName As String = String.Empty
    ''' <summary>
    ''' Full path of the .mdb file last worked on; each database method rebuilds it from a label
    ''' before use, so its value depends on which method ran last.
    ''' </summary>
    Private NewSystemPathandName As String = ""

    ''' <summary>
    ''' Page index applied to the invoice settings dialog's tab control before it is shown; it is
    ''' set to 3 after a new database is created. It is public so other code can read it.
    ''' </summary>
    Public DialogInvoiceSettingsTab As Short = 0
    ''' <summary>
    ''' Set to 0 before the offer settings dialog is shown after creation.
    ''' </summary>
    Public DialogOffertSettingsTab As Short = 0
    ''' <summary>
    ''' Set to 0 before the delivery-note settings dialog is shown after creation.
    ''' </summary>
    Public DialogLieferscheinSettingsTab As Short = 0

    ''' <summary>
    ''' Invoice count of the selected database from the last CountInvoices call; it is 0 when the
    ''' count query fails.
    ''' </summary>
    Private TotalInvoices As Integer = 0

    ''' <summary>
    ''' Earliest and latest InvoiceDate of the selected database, filled by GetInvoicesPeriod and
    ''' formatted into LabelPeriodSelected.
    ''' </summary>
    Private MinDate As Date
    Private MaxDate As Date

    ''' <summary>
    ''' Starts creating a new database. Exceptions are swallowed here, so the user sees failures
    ''' only through the message boxes shown inside the create methods.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewDatabase.Click
        Try
            Call CreateNewBusinessDatabase()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closes the dialog with a Cancel result; ButtonCancel_Click does the same.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Swallows an apostrophe by marking the key handled, and shows a localized notice instead of
    ''' letting the character through.
    ''' </summary>
    Private Sub DialogInvoicesDatabase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = "'" Then
            MsgBox(rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs each setup step in its own Try so that one failing step does not stop the later ones.
    ''' The pickers are formatted first so their Text is ready for the name. LabelSelectedDBName is
    ''' filled before counting and reading the period, because those build the path from it.
    ''' </summary>
    Private Sub DialogNewInvoicesDatabase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' With these custom formats, the year picker's Text is four digits and the month
            ' picker's is two, so a generated name is "Business" followed by four digits, or six
            ' when the month is ticked.
            DateTimePickerYear.CustomFormat = "yyyy"
            DateTimePickerYear.Format = DateTimePickerFormat.Custom

            DateTimePickerMonth.CustomFormat = "MM"
            DateTimePickerMonth.Format = DateTimePickerFormat.Custom
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Shows the proposed name for a new database as soon as the dialog opens.
            Call SetNewInvoicesDatabaseName()
        Catch ex As Exception

        End Try

        Try
            ' Fills the list and selects the entry stored in settings.
            Call ListBusinessDatabases()
        Catch ex As Exception

        End Try

        Try
            ' Shows the stored database name; CountInvoices and GetInvoicesPeriod below read this
            ' label to locate the file.
            LabelSelectedDBName.Text = My.Settings.SelectedInvoiceDBName
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Call CountInvoices()
        Catch ex As Exception

        End Try

        Try
            Call GetInvoicesPeriod()
        Catch ex As Exception

        End Try

        Try
            ' Opens on the tab chosen by the main form. An index outside the tab range throws and
            ' is caught, which leaves the default tab selected.
            TabControlInvoiceDatabase.SelectedIndex = FORM_MAIN.SelectedDialogInvoicesDatabaseTab
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Builds the name for a new database from the picker texts. Whether the month is included
    ''' depends only on the month picker's Checked state.
    ''' </summary>
    Private Sub SetNewInvoicesDatabaseName()

        Dim bln As Boolean = True

        ' Both values of Checked are covered: False takes the year only, and the second case
        ' matches True because bln is True.
        Select Case DateTimePickerMonth.Checked

            Case False
                NewInvoicesDatabaseName = "Business" + DateTimePickerYear.Text.ToString()

            Case bln
                NewInvoicesDatabaseName = "Business" + DateTimePickerYear.Text.ToString + DateTimePickerMonth.Text.ToString()

        End Select

        ' The label is the value CreateNewBusinessDatabase and CreateBusinessTables turn into the
        ' file name, so the label must be updated whenever the pickers change.
        LabelDatabaseName.Text = NewInvoicesDatabaseName

    End Sub

    ''' <summary>
    ''' On every tab switch, recomputes the proposed name and re-reads the folder, so a file created
    ''' on one tab appears in the list on the other.
    ''' </summary>
    Private Sub TabControlInvoiceDatabase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlInvoiceDatabase.SelectedIndexChanged

        Try
            Call SetNewInvoicesDatabaseName()
        Catch ex As Exception

        End Try

        Try
            Call ListBusinessDatabases()
        Catch ex As Exception

        End Try

    End Sub

    ' Under Mono a picker raises ValueChanged but no TextChanged, and ticking the month raises
    ' neither: the name also follows ValueChanged and the click on the month picker.
    Private Sub DateTimePickerYear_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerYear.TextChanged, DateTimePickerYear.ValueChanged
        Try
            Call SetNewInvoicesDatabaseName()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DateTimePickerMonth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerMonth.TextChanged, DateTimePickerMonth.ValueChanged, DateTimePickerMonth.MouseUp
        Try
            Call SetNewInvoicesDatabaseName()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the target path as the settings folder, a backslash, the trimmed label text and
    ''' ".mdb"; for example, folder D and label " BusinessX " give D\BusinessX.mdb. It refuses to
    ''' overwrite an existing file, creates an empty database, then adds the tables.
    ''' </summary>
    Private Sub CreateNewBusinessDatabase()

        '**************************************
        'LOKALER SPEICHERPFAD!
        NewSystemPathandName = My.Settings.DBPath + "\" + Trim(LabelDatabaseName.Text) + ".mdb"
        '**************************************

        'Check if the Databasename already exists. If not ... create new database!
        Try
            ' If the path cannot form a FileInfo, the exception is caught and execution goes on to
            ' the create step without the existence check.
            Dim existingFile As New FileInfo(NewSystemPathandName)

            ' An existing file is left untouched: a localized warning with the path as caption is
            ' shown, and the method returns before any catalog is created.
            If existingFile.Exists Then
                MessageBox.Show(FORM_MAIN.rm.GetString("String74"), NewSystemPathandName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        Try
            ' ADOX creates the empty Jet database file at the path, with the Admin user and an
            ' empty password in the connection string.
            Dim cat As New ADOX.Catalog
            cat.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & NewSystemPathandName & ";" & _
            "Password=;User ID=Admin")
            ' Detaches the catalog from the connection it opened to create the file, before
            ' CreateBusinessTables opens the same file through the form's own connection.
            cat.ActiveConnection = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            ' If creation fails, the message is shown and the method returns, so no table creation
            ' is attempted.
            Exit Sub
        End Try

        Try
            Call CreateBusinessTables()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the new file, runs six CREATE TABLE statements in a fixed order, each in its own Try
    ''' so that one failure does not block the rest, then offers the three settings dialogs. Finally
    ''' closes the connection whatever path is taken, including the early exits.
    ''' </summary>
    Private Sub CreateBusinessTables()

        Try
            '**************************************
            'LOKALER SPEICHERPFAD!
            NewSystemPathandName = My.Settings.DBPath + "\" + Trim(LabelDatabaseName.Text) + ".mdb"
            '**************************************

            'Create Connection to Business Database
            OleDbConnectionInvoices.ConnectionString = BuildConnectionStringVarPath(NewSystemPathandName)

            Try
                ' Opens only a closed connection. If opening fails, the message is shown and Exit
                ' Sub still passes through the outer Finally.
                If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                    OleDbConnectionInvoices.Open()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            '*************************************************************************************************************
            Try
                'Create Table "Invoices" and setup fields
                Dim myQueryCreateTableInvoices As String = _
                "CREATE TABLE Invoices " & _
                "(" & _
                "AutoID AUTOINCREMENT, " & _
                "intInvoiceID INTEGER DEFAULT 0, " & _
                "strInvoiceNo VARCHAR(50), " & _
                "InvoiceDate DATE, " & _
                "PDFInvoiceID VARCHAR(50), " & _
                "PRIMARY KEY (PDFInvoiceID), " & _
                "CustomerName VARCHAR(50), " & _
                "CustomerNo INTEGER DEFAULT 0, " & _
                "InvoiceTotalNet DOUBLE DEFAULT 0, " & _
                "TaxID VARCHAR(10), " & _
                "TaxRatePercent SINGLE DEFAULT 0, " & _
                "TaxAmount DOUBLE DEFAULT 0, " & _
                "InvoiceReceivableDebit DOUBLE DEFAULT 0, " & _
                "PaymentReceivedCredit DOUBLE DEFAULT 0, " & _
                "CashDebitAccount VARCHAR(50), " & _
                "SalesIncomeCredit DOUBLE DEFAULT 0, " & _
                "tax0 SINGLE DEFAULT 0, " & _
                "TaxAmount0 DOUBLE DEFAULT 0, " & _
                "tax1 SINGLE DEFAULT 0, " & _
                "TaxAmount1 DOUBLE DEFAULT 0, " & _
                "tax2 SINGLE DEFAULT 0, " & _
                "TaxAmount2 DOUBLE DEFAULT 0, " & _
                "tax3 SINGLE DEFAULT 0, " & _
                "TaxAmount3 DOUBLE DEFAULT 0, " & _
                "TaxPayableCredit DOUBLE DEFAULT 0, " & _
                "PaymentReceivedDate DATE, " & _
                "PaidYN BIT DEFAULT No, " & _
                "IssuedByCompUser VARCHAR(50), " & _
                "IssuedByName VARCHAR(50), " & _
                "DueDate DATE, " & _
                "OverdueDate1 DATE, " & _
                "Overdue1YN BIT, " & _
                "Reminder1 BIT, " & _
                "OverdueDate2 DATE, " & _
                "Overdue2YN BIT, " & _
                "Reminder2 BIT, " & _
                "OverdueDate3 DATE, " & _
                "Overdue3YN BIT, " & _
                "Reminder3YN BIT, " & _
                "strMemoM VARCHAR(5), " & _
                "strMemoText VARCHAR(255), " & _
                "strDocType VARCHAR(5), " & _
                "StockReduced VARCHAR(5), " & _
                "StockReducedDate DATE, " & _
                "Text1 VARCHAR(255), " & _
                "Text2 VARCHAR(255), " & _
                "Number1 DOUBLE DEFAULT 0, " & _
                "Number2 DOUBLE DEFAULT 0, " & _
                "Date1 DATE, " & _
                "Date2 DATE, " & _
                "YesNo1 BIT, " & _
                "YesNo2 BIT" & _
                ")"

                ' Invoices has PDFInvoiceID as its primary key, so each row needs a distinct,
                ' non-null ID text; AutoID numbers the rows but is not the key. CountInvoices and
                ' GetInvoicesPeriod query PDFInvoiceID and InvoiceDate of this table, so those
                ' names must stay as they are.
                OleDbCommandInvoices.CommandText = myQueryCreateTableInvoices
                ' The single command is reused for every statement by replacing CommandText before
                ' each ExecuteNonQuery.
                OleDbCommandInvoices.ExecuteNonQuery()

                '*************************************************************************************************************
            Catch ex As Exception
                ' The text after the line feed names the statement that failed; execution then
                ' continues with the next table.
                MessageBox.Show(ex.Message + vbLf + "SQLCreateTableInvoices")
            End Try

            '*************************************************************************************************************
            Try
                ' SQL-STATEMENT 3
                Dim myQueryCreateTableDeliveryNotes As String = _
                "CREATE TABLE DeliveryNotes " & _
                "(" & _
                "AutoID AUTOINCREMENT, " & _
                "intDeliveryNoteID INTEGER DEFAULT 0, " & _
                "strDeliveryNoteNo VARCHAR(50), " & _
                "DeliveryNoteDate DATE, " & _
                "PDFDeliveryNoteID VARCHAR(50), " & _
                "PRIMARY KEY (PDFDeliveryNoteID), " & _
                "CustomerName VARCHAR(50), " & _
                "intCustomerNo INTEGER DEFAULT 0, " & _
                "strCustomerNo VARCHAR(20), " & _
                "TaxID VARCHAR(10), " & _
                "TotalNet DOUBLE DEFAULT 0, " & _
                "TotalGross DOUBLE DEFAULT 0, " & _
                "IssuedByCompUser VARCHAR(50), " & _
                "IssuedByName VARCHAR(50), " & _
                "InvoicedByCompUser VARCHAR(50), " & _
                "InvoicedByName VARCHAR(50), " & _
                "strMemoM VARCHAR(5), " & _
                "strMemoText VARCHAR(255), " & _
                "Invoiced VARCHAR(5), " & _
                "strInvoiceNo VARCHAR(50), " & _
                "PDFInvoiceID VARCHAR(50), " & _
                "InvoiceDate DATE, " & _
                "PaymentReceivedDate DATE, " & _
                "StockReduced VARCHAR(5), " & _
                "StockReducedDate DATE, " & _
                "Text1 VARCHAR(255), " & _
                "Text2 VARCHAR(255), " & _
                "Number1 DOUBLE DEFAULT 0, " & _
                "Number2 DOUBLE DEFAULT 0, " & _
                "Date1 DATE, " & _
                "Date2 DATE, " & _
                "YesNo1 BIT, " & _
                "YesNo2 BIT" & _
                ")"

                ' DeliveryNotes is keyed by PDFDeliveryNoteID in the same way that Invoices is
                ' keyed by PDFInvoiceID.
                OleDbCommandInvoices.CommandText = myQueryCreateTableDeliveryNotes
                OleDbCommandInvoices.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message + vbLf + "SQLCreateTableDeliveryNotes")
            End Try


            '*************************************************************************************************************
            Try
                'CREALE "All Delivery Notes Details Data"
                Dim myQueryCreateTableAllDelNoteDetails As String = _
              "CREATE TABLE AllDelNoteDetails " & _
              "(" & _
              "AutoID AUTOINCREMENT, " & _
              "PRIMARY KEY (AutoID), " & _
              "PositionNo INTEGER DEFAULT 0, " & _
              "OrderNo INTEGER DEFAULT 0, " & _
              "OrderNoText VARCHAR(50), " & _
              "Quantity DOUBLE DEFAULT 0, " & _
              "Units VARCHAR(50), " & _
              "UnitWeight DOUBLE DEFAULT 0, " & _
              "TotalWeight DOUBLE DEFAULT 0, " & _
              "ProductNo INTEGER DEFAULT 0, " & _
              "ProductNoText VARCHAR(50), " & _
              "Description VARCHAR(255), " & _
              "PriceNet DOUBLE DEFAULT 0, " & _
              "DiscountRate DOUBLE DEFAULT 0, " & _
              "DiscountAmount DOUBLE DEFAULT 0, " & _
              "DiscountPriceNet DOUBLE DEFAULT 0, " & _
              "TotalPriceNet DOUBLE DEFAULT 0, " & _
              "TaxID VARCHAR(10), " & _
              "TaxRate DOUBLE DEFAULT 0, " & _
              "TaxAmount DOUBLE DEFAULT 0, " & _
              "TotalPriceGross DOUBLE DEFAULT 0, " & _
              "strDeliveryNoteNo VARCHAR(50), " & _
              "DeliveryNoteDate DATE, " & _
              "PDFDeliveryNoteID VARCHAR(50), " & _
              "CustomerName VARCHAR(50), " & _
              "intCustomerNo INTEGER DEFAULT 0, " & _
              "SendToInvoice BIT, " & _
              "Invoiced BIT, " & _
              "strInvoiceNo VARCHAR(50), " & _
              "PDFInvoiceID VARCHAR(50), " & _
              "InvoiceDate DATE, " & _
              "StockReduced BIT, " & _
              "StockReducedDate DATE, " & _
              "DeletePosition BIT" & _
              ")"

                ' Line items are keyed by AutoID, so many rows can carry the same delivery-note
                ' number and ID; the link to DeliveryNotes lies only in those columns, and no
                ' foreign key is declared.
                OleDbCommandInvoices.CommandText = myQueryCreateTableAllDelNoteDetails
                OleDbCommandInvoices.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message + vbLf + "SQLCreateTableAllDelNoteDetails")
            End Try

            '*************************************************************************************************************
            Try
                'Create Table "Offerte" and setup fields
                Dim myQueryCreateTableOfferte As String = _
                "CREATE TABLE Offerte " & _
                "(" & _
                "AutoID AUTOINCREMENT, " & _
                "intOffertID INTEGER DEFAULT 0, " & _
                "strOffertNo VARCHAR(50), " & _
                "OffertDate DATE, " & _
                "PDFOffertID VARCHAR(50), " & _
                "PRIMARY KEY (PDFOffertID), " & _
                "CustomerName VARCHAR(50), " & _
                "CustomerNo INTEGER DEFAULT 0, " & _
                "OffertTotalNet DOUBLE DEFAULT 0, " & _
                "TaxAmount DOUBLE DEFAULT 0, " & _
                "OffertTotalGross DOUBLE DEFAULT 0, " & _
                "tax0 SINGLE DEFAULT 0, " & _
                "TaxAmount0 DOUBLE DEFAULT 0, " & _
                "tax1 SINGLE DEFAULT 0, " & _
                "TaxAmount1 DOUBLE DEFAULT 0, " & _
                "tax2 SINGLE DEFAULT 0, " & _
                "TaxAmount2 DOUBLE DEFAULT 0, " & _
                "tax3 SINGLE DEFAULT 0, " & _
                "TaxAmount3 DOUBLE DEFAULT 0, " & _
                "IssuedByCompUser VARCHAR(50), " & _
                "IssuedByName VARCHAR(50), " & _
                "strMemoM VARCHAR(5), " & _
                "strMemoText VARCHAR(255), " & _
                "OfferAcceptedYN VARCHAR(5), " & _
                "OfferAcceptedDate DATE, " & _
                "DelNoteYN VARCHAR(5), " & _
                "strDelNoteNo VARCHAR(50), " & _
                "PDFDelNoteID VARCHAR(50), " & _
                "DelNoteDate DATE, " & _
                "DelNoteByCompUser VARCHAR(50), " & _
                "DelNoteByName VARCHAR(50), " & _
                "InvoicedYN VARCHAR(5), " & _
                "strInvoiceNo VARCHAR(50), " & _
                "PDFInvoiceID VARCHAR(50), " & _
                "InvoiceDate DATE, " & _
                "InvoicedByCompUser VARCHAR(50), " & _
                "InvoicedByName VARCHAR(50), " & _
                "Text1 VARCHAR(255), " & _
                "Text2 VARCHAR(255), " & _
                "Number1 DOUBLE DEFAULT 0, " & _
                "Number2 DOUBLE DEFAULT 0, " & _
                "Date1 DATE, " & _
                "Date2 DATE, " & _
                "YesNo1 BIT, " & _
                "YesNo2 BIT" & _
                ")"

                ' SQL-STATEMENT 1
                OleDbCommandInvoices.CommandText = myQueryCreateTableOfferte
                ' Offerte is keyed by PDFOffertID, and its columns record whether an offer has
                ' already become a delivery note and an invoice.
                OleDbCommandInvoices.ExecuteNonQuery()

                '*************************************************************************************************************
            Catch ex As Exception
                MessageBox.Show(ex.Message + vbLf + "SQLCreateTableOfferte")
            End Try

            '*************************************************************************************************************
            Try
                'CREALE "Offer Details Data"
                Dim myQueryCreateTableAllOffertDetails As String = _
              "CREATE TABLE AllOffertDetails " & _
              "(" & _
              "AutoID AUTOINCREMENT, " & _
              "PRIMARY KEY (AutoID), " & _
              "PositionNo INTEGER DEFAULT 0, " & _
              "OrderNo INTEGER DEFAULT 0, " & _
              "OrderNoText VARCHAR(50), " & _
              "Quantity DOUBLE DEFAULT 0, " & _
              "Units VARCHAR(50), " & _
              "UnitWeight DOUBLE DEFAULT 0, " & _
              "TotalWeight DOUBLE DEFAULT 0, " & _
              "ProductNo INTEGER DEFAULT 0, " & _
              "ProductNoText VARCHAR(50), " & _
              "Description VARCHAR(255), " & _
              "PriceNet DOUBLE DEFAULT 0, " & _
              "DiscountRate DOUBLE DEFAULT 0, " & _
              "DiscountAmount DOUBLE DEFAULT 0, " & _
              "DiscountPriceNet DOUBLE DEFAULT 0, " & _
              "TotalPriceNet DOUBLE DEFAULT 0, " & _
              "TaxID VARCHAR(10), " & _
              "TaxRate DOUBLE DEFAULT 0, " & _
              "TaxAmount DOUBLE DEFAULT 0, " & _
              "TotalPriceGross DOUBLE DEFAULT 0, " & _
              "strOffertNo VARCHAR(50), " & _
              "OffertDate DATE, " & _
              "PDFOffertID VARCHAR(50), " & _
              "CustomerName VARCHAR(50), " & _
              "intCustomerNo INTEGER DEFAULT 0, " & _
              "SendToInvoice BIT, " & _
              "Invoiced BIT, " & _
              "strInvoiceNo VARCHAR(50), " & _
              "PDFInvoiceID VARCHAR(50), " & _
              "InvoiceDate DATE, " & _
              "StockReduced BIT, " & _
              "StockReducedDate DATE, " & _
              "DeletePosition BIT" & _
              ")"

                ' Offer line items use the same column layout as the delivery-note items, with
                ' offer number, date and ID in place of the delivery-note ones.
                OleDbCommandInvoices.CommandText = myQueryCreateTableAllOffertDetails
                OleDbCommandInvoices.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message + vbLf + "SQLCreateTableAllOffertDetails")
            End Try

            '*************************************************************************************************************
            Try
                'Create Table "MetaData" and setup fields
                Dim myQueryCreateTableMetaData As String = _
                "CREATE TABLE MetaData " & _
                "(" & _
                "AutoID AUTOINCREMENT, " & _
                "PRIMARY KEY (AutoID), " & _
                "intMetaDataID INTEGER DEFAULT 0, " & _
                "PeriodStartDate DATE, " & _
                "PeriodEndDate DATE, " & _
                "Text1 VARCHAR(50)" & _
                ")"

                ' SQL-STATEMENT 1
                OleDbCommandInvoices.CommandText = myQueryCreateTableMetaData
                ' MetaData holds a period start and end date per row, keyed by AutoID.
                OleDbCommandInvoices.ExecuteNonQuery()

                '*************************************************************************************************************
            Catch ex As Exception
                MessageBox.Show(ex.Message + vbLf + "SQLCreateTableMetaData")
            End Try

            ' The success message appears even if some CREATE TABLE statements failed, because
            ' those failures were caught above.
            MessageBox.Show(FORM_MAIN.rm.GetString("String73"), NewSystemPathandName, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            ' Yes opens the invoice settings dialog on page index 3; No moves on to the next
            ' question.
            Select Case MessageBox.Show(rm.GetString("String76"), "BusinessManager", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                Case Windows.Forms.DialogResult.Yes
                    DialogInvoiceSettingsTab = 3
                    Try
                        ' The tab index is set before ShowDialog so the dialog opens on that page;
                        ' an invalid index or a dialog error is caught.
                        DialogInvoiceSettings.TabControl1.SelectedIndex = DialogInvoiceSettingsTab
                        DialogInvoiceSettings.ShowDialog()

                    Catch ex As Exception

                    End Try

                Case Windows.Forms.DialogResult.No

            End Select

            ' Offers the offer settings dialog on its first page.
            Select Case MessageBox.Show(rm.GetString("String144"), "BusinessManager", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                Case Windows.Forms.DialogResult.Yes
                    DialogOffertSettingsTab = 0
                    Try
                        DialogOffertSettings.ShowDialog()

                    Catch ex As Exception

                    End Try

                Case Windows.Forms.DialogResult.No

            End Select

            ' Offers the delivery-note settings dialog; both answers end the method, and the
            ' connection is closed in Finally.
            Select Case MessageBox.Show(rm.GetString("String145"), "BusinessManager", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                Case Windows.Forms.DialogResult.Yes
                    DialogLieferscheinSettingsTab = 0
                    Try
                        DialogLieferscheinSettings.ShowDialog()

                    Catch ex As Exception

                    End Try

                Case Windows.Forms.DialogResult.No
                    Exit Sub

            End Select

        Catch ex As Exception
            ' Any error outside the per-statement handlers ends up here, tagged with the method
            ' name; the connection is still closed in Finally.
            MsgBox(ex.Message + vbLf + "CreateBusinessTables")
            Exit Sub

        Finally

            'Connection CLOSE
            OleDbConnectionInvoices.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the list from the "Business*.mdb" files in the top level of the settings folder,
    ''' then selects the entry matching the stored name. It is called on load and on each tab
    ''' change.
    ''' </summary>
    Private Sub ListBusinessDatabases()

        ' set a property and a column header for the ListView
        ListView1.Items.Clear()
        ' Columns are cleared as well as items, because repeated calls would otherwise add another
        ' header each time.
        ListView1.Columns.Clear()

        ' One unnamed column wide enough for the file names.
        ListView1.Columns.Add("", 169, HorizontalAlignment.Left)

        ListView1.Scrollable = True

        '*************************************************
        ' get the ListView to show the files
        Dim path As String = My.Settings.DBPath

        Try
            ' A missing or unreadable folder throws inside this Try and leaves the list empty.
            Dim info As New DirectoryInfo(path)
            Dim FileArray As FileInfo() = info.GetFiles("Business*.mdb", SearchOption.TopDirectoryOnly)

            For i As Integer = 0 To FileArray.Length - 1
                ' The item text drops ".mdb" and gets a leading space, so a file named
                ' BusinessX.mdb shows as " BusinessX"; callers therefore Trim item text before
                ' comparing or storing it.
                Dim items As New ListViewItem(" " + FileArray(i).Name.Replace(".mdb", ""), 0)


                ' When the setting is on, only the file named exactly Business20XX.mdb is left
                ' out; every other match is added.
                Select Case My.Settings.HideSampleDatabase
                    Case False 'Do not hide sample database    
                        ' add the DirectoryItem names to the listview
                        ListView1.Items.Add(items)
                    Case True 'Hide sample database
                        Select Case FileArray(i).Name.ToString
                            Case "Business20XX.mdb"
                                'Do Nothing
                            Case Else
                                ' add the DirectoryItem names to the listview
                                ListView1.Items.Add(items)
                        End Select
                End Select
            Next i
        Catch

        End Try


        '***************************************************
        'Select the database name stored in the settings
        Try
            ' Every item whose trimmed text equals the stored name is selected; selecting it
            ' raises SelectedIndexChanged, which refreshes the label, the count and the period.
            For i As Integer = 0 To ListView1.Items.Count - 1
                Try
                    If ListView1.Items.Item(i).Text.Trim = My.Settings.SelectedInvoiceDBName Then
                        ListView1.Items.Item(i).Selected = True
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With nothing selected, SelectedItems(0) throws and the catch keeps the dialog open with
    ''' settings unchanged. Otherwise the name is stored, handed to the main form, all six counts
    ''' and periods there are recomputed, and the dialog closes.
    ''' </summary>
    Private Sub ButtonSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click

        'Set "My.Settings.SelectedInvoiceDBName" to selected Database from Listview

        Try
            My.Settings.SelectedInvoiceDBName = Trim(ListView1.SelectedItems(0).Text)

            FORM_MAIN.SelectedInvoicesDBName = My.Settings.SelectedInvoiceDBName

            'Reload all data for the special customers database
            Call FORM_MAIN.CountInvoices()
            Call FORM_MAIN.CountLieferscheine()
            Call FORM_MAIN.CountOfferte()
            Call FORM_MAIN.GetInvoicesPeriod()
            Call FORM_MAIN.GetLieferscheinPeriod()
            Call FORM_MAIN.GetOffertePeriod()

            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A double click goes through the same path as the Select button.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        ButtonSelect.PerformClick()

    End Sub

    ''' <summary>
    ''' This event also fires when the selection is cleared; then SelectedItems(0) throws, the label
    ''' keeps its old name, and the count and period are recomputed for that old name.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        'Show label for the selected database name
        Try
            LabelSelectedDBName.Text = Trim(ListView1.SelectedItems(0).Text)
        Catch ex As Exception

        End Try

        Try
            Call CountInvoices()
        Catch ex As Exception

        End Try

        Try
            Call GetInvoicesPeriod()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Counts the invoice rows of the file named in LabelSelectedDBName. Because PDFInvoiceID is
    ''' the primary key and never null, COUNT on it equals the row count.
    ''' </summary>
    Private Sub CountInvoices()

        Try
            '**************************************
            'LOKALER SPEICHERPFAD!
            NewSystemPathandName = My.Settings.DBPath + "\" + Trim(LabelSelectedDBName.Text) + ".mdb"
            '**************************************

            'Create Connection to Business Database
            OleDbConnectionInvoices.ConnectionString = BuildConnectionStringVarPath(NewSystemPathandName)
            If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                OleDbConnectionInvoices.Open()
            End If

            Try
                Dim strSQL As String = "SELECT COUNT(PDFInvoiceID) FROM Invoices"
                Me.OleDbCommandInvoices.CommandText = strSQL
                ' ExecuteScalar returns the count as an object, which is converted to Integer on
                ' assignment. A file without an Invoices table makes the query throw, and the
                ' count becomes 0.
                TotalInvoices = Me.OleDbCommandInvoices.ExecuteScalar
            Catch ex As Exception
                TotalInvoices = 0
            Finally
                ' The connection is closed here and again in the outer Finally; calling Close on a
                ' closed connection does nothing.
                OleDbConnectionInvoices.Close()
            End Try

            ' The Integer is converted implicitly to label text.
            LabelTotalInv.Text = TotalInvoices

        Catch ex As Exception
            ' Failures that happen before the query, such as a missing file when opening, are
            ' reported here, and the label keeps its previous count.
            MsgBox(ex.Message)

        Finally
            OleDbConnectionInvoices.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Reads the earliest and latest InvoiceDate of the selected file and shows them as a range
    ''' after a localized caption. The "d" short-date pattern follows the language setting: en-US
    ''' gives month/day/year and de-DE gives day.month.year.
    ''' </summary>
    Private Sub GetInvoicesPeriod()

        Try
            Try
                '**************************************
                'LOKALER SPEICHERPFAD!
                NewSystemPathandName = My.Settings.DBPath + "\" + Trim(LabelSelectedDBName.Text) + ".mdb"
                '**************************************

                'Create Connection to Business Database
                OleDbConnectionInvoices.ConnectionString = BuildConnectionStringVarPath(NewSystemPathandName)
                If OleDbConnectionInvoices.State = ConnectionState.Closed Then
                    OleDbConnectionInvoices.Open()
                End If

                Try
                    Dim strSQL As String = "SELECT MIN(InvoiceDate) FROM Invoices"
                    Me.OleDbCommandInvoices.CommandText = strSQL
                    ' MIN of a date column comes back as a date, which is stored in MinDate for
                    ' the formatting below.
                    MinDate = Me.OleDbCommandInvoices.ExecuteScalar
                Catch ex As Exception
                    MinDate = "-"
                End Try

                Try
                    Dim strSQL As String = "SELECT MAX(InvoiceDate) FROM Invoices"
                    Me.OleDbCommandInvoices.CommandText = strSQL
                    MaxDate = Me.OleDbCommandInvoices.ExecuteScalar
                Catch ex As Exception
                    MaxDate = "-"
                End Try

                '*****************************************
                Select Case My.Settings.Language

                    ' English settings and any unlisted language both format with en-US; only "de"
                    ' and "de-DE" use German formatting.
                    Case "en", "en-EN"
                        LabelPeriodSelected.Text = rm.GetString("String75") & ": " & _
                        MinDate.ToString("d", New System.Globalization.CultureInfo("en-US")) & _
                        " - " & _
                        MaxDate.ToString("d", New System.Globalization.CultureInfo("en-US"))

                    Case "de", "de-DE"
                        LabelPeriodSelected.Text = rm.GetString("String75") & ": " & _
                        MinDate.ToString("d", New System.Globalization.CultureInfo("de-DE")) & _
                        " - " & _
                        MaxDate.ToString("d", New System.Globalization.CultureInfo("de-DE"))

                    Case Else
                        LabelPeriodSelected.Text = rm.GetString("String75") & ": " & _
                        MinDate.ToString("d", New System.Globalization.CultureInfo("en-US")) & _
                        " - " & _
                        MaxDate.ToString("d", New System.Globalization.CultureInfo("en-US"))
                End Select
                OleDbConnectionInvoices.Close()

            Catch ex As Exception
                ' Any failure while opening the file, reading the dates or formatting them leaves
                ' the caption followed by a dash placeholder instead of a period.
                LabelPeriodSelected.Text = rm.GetString("String75") & ": ----"
            End Try

        Finally
            ' Closes the connection even when an exception skipped the Close above.
            OleDbConnectionInvoices.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Same behaviour as ButtonClose: closes the dialog with a Cancel result.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
