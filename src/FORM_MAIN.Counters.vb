Imports System.Data.OleDb
Partial Public Class FORM_MAIN
    Inherits System.Windows.Forms.Form

    '********************************
    'DECLARATIONS
    '******************************** 

    'SET BY USER IN THE COMPANY DIALOG

    '////////////////////////////////////////////////////////INVOICING/////START

    '****************************************************
    'FIND PREVIOUS INVOICE NUMBER FROM Company WHERE ID = MyID
    'CONVERT TO INTEGER
    'WITH LEADING ZEROS: FORMAT~DISPLAY 0007
    'INVOICE NUMBER DIGITS: 1-6 WITH OR WITHOUT LEADING ZEROS
    'DISPLAY FOR USER ENTRY ON INVOICE DECLARATION
    '****************************************************
    Public Sub PreviousInvoiceNumber()

        ' Reads the stored invoice number and formats it without adding one, and writes nothing
        ' back. Start is always replaced by the conversion below, unless that conversion throws.
        Dim Start As Integer
        Start = 1
        Dim intDigits As Integer
        ' The fallback of 4 is used only when the digits query fails. A stored value outside 1 to
        ' 6 goes to Case Else and gives three digits, not four.
        intDigits = 4

        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            '1
            'GET (LAST USED) INVOICE NUMBER OF MY COMPANY
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL1 As String = "SELECT INumber FROM Company WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL1
                'SET THE strInvoiceNumber VARIABLE WITH THE RECORDSET FROM THE CENTRAL DB STORE
                strInvoiceNumber = OleDbCommandStore.ExecuteScalar()
                '****************************************************

            Catch ex As Exception
                ' After this message the method carries on. strInvoiceNumber still holds the text
                ' from the previous call, so CInt below may format that old number. Or CInt throws
                ' into the silent outer handler and the field is left unchanged.
                MsgBox(ex.Message)
                Exit Try
            End Try
            '****************************************************

            '2
            'CONVERT TO STRING TO INTEGER
            Start = (CInt(strInvoiceNumber))

            '****************************************************

            '3
            'GET DIGITS SET BY USER FOR DISPLAY OF INVOICE NUMBER ON INVOICE DECLARATION
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL3 As String = "SELECT INDigits FROM Company WHERE CompanyID = " & My.Settings.MyCompanyNo
                ' Failures of this query are swallowed, leaving intDigits at 4.
                OleDbCommandStore.CommandText = strSQL3
                'SET THE intDigits VARIABLE
                intDigits = CInt(OleDbCommandStore.ExecuteScalar())

            Catch ex As Exception

            End Try
            '****************************************************

            '4 SET AMONG OTHERS BY USER ON DIALOG SHOWING MY COMPANY DATA.....
            Select Case (intDigits)

                ' Format pads with zeros up to the mask width but never cuts. 7 with "0000" gives
                ' "0007", and 12345 with "000" gives "12345".
                Case (1)
                    'USER CHOICE IN COMPANY DIALOG: ONE DIGIT NUMBER
                    strInvoiceNumber = Format((Start), "0").ToString
                    ' Exit Sub inside the Try still runs the Finally block, so the connection is
                    ' closed on every path out of the method.
                    Exit Sub
                Case (2)
                    'USER CHOICE IN COMPANY DIALOG: TWO DIGITS NUMBER WITH LEADING ZERO
                    strInvoiceNumber = Format((Start), "00").ToString
                    Exit Sub
                Case (3)
                    'USER CHOICE IN COMPANY DIALOG: THREE DIGITS NUMBER WITH LEADING ZEROS
                    strInvoiceNumber = Format((Start), "000").ToString
                    Exit Sub
                Case (4)
                    'USER CHOICE IN COMPANY DIALOG: FOUR DIGITS NUMBER WITH LEADING ZEROS
                    strInvoiceNumber = Format((Start), "0000").ToString
                    Exit Sub
                Case (5)
                    'USER CHOICE IN COMPANY DIALOG: FIVE DIGITS NUMBER WITH LEADING ZEROS
                    strInvoiceNumber = Format((Start), "00000").ToString
                    Exit Sub
                Case (6)
                    'USER CHOICE IN COMPANY DIALOG: SIX DIGITS NUMBER WITH LEADING ZEROS
                    strInvoiceNumber = Format((Start), "000000").ToString
                    Exit Sub
                Case Else
                    strInvoiceNumber = Format((Start), "000").ToString
                    Exit Sub
            End Select
            '****************************************************

        Catch ex As Exception

        Finally
            ' Every method here closes the connection when done, even if it was already open
            ' before the call. A caller cannot count on it staying open across these calls.
            OleDbConnectionStore.Close()

        End Try
    End Sub
    '////////////////////////////////////////////////////////INVOICING/////END

    '////////////////////////////////////////////////////////DELIVERY NOTE/////START

    '****************************************************
    'FIND NEXT DELIVERY NUMBER FROM DelNoteCompany WHERE ID = MyID
    'CONVERT TO INTEGER
    'WITH LEADING ZEROS: FORMAT~DISPLAY 0007
    'DELIVERY NUMBER DIGITS: 1-6 WITH OR WITHOUT LEADING ZEROS
    '****************************************************
    Public Sub NextLieferscheinNumber()
        ' Reads the stored delivery-note number, adds one, formats it and stores the formatted
        ' text back as DNNumber. Example: stored "0007" with DNDigits 4 gives "0008", which is
        ' written back. The next call parses "0008" as 8 and gives "0009".
        Dim Start As Integer
        Start = 1
        Dim intDigits As Integer
        intDigits = 4

        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            '1  GET ACTUAL LS NUMBER FROM DelNoteCompany BY COMPANY ID
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL1 As String = "SELECT DNNumber FROM DelNoteCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL1
                'SET THE strLieferscheinNumber VARIABLE WITH THE RECORDSET FROM THE CENTRAL DB STORE
                strLieferscheinNumber = OleDbCommandStore.ExecuteScalar()
                '****************************************************
            Catch ex As Exception
                MsgBox(ex.Message)
                strLieferscheinNumber = String.Empty
                Exit Sub
            End Try
            '****************************************************

            '2 MAKE DN Int and increment by 1 as ther is no default value for an indexed value
            Start = (CInt(strLieferscheinNumber))
            ' The increment comes before formatting, so the write-back stores the same number that
            ' is handed out in strLieferscheinNumber.
            Start = Start + 1

            '****************************************************
            '3 GET DIGITS SET BY USER FOR DISPLAY OF DELIVERY NUMBER
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL3 As String = "SELECT DNDigits FROM DelNoteCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL3
                'SET THE intDigits VARIABLE
                intDigits = CInt(OleDbCommandStore.ExecuteScalar())
            Catch ex As Exception
            End Try
            '****************************************************

            '****************************************************
            '4 SET AMONG OTHERS BY USER ON DIALOG SHOWING MY COMPANY DATA.....

            Select Case (intDigits)
                ' Unlike the Previous methods, these cases have no Exit Sub, so execution reaches
                ' the write-back below. Adding Exit Sub here would hand out a number without
                ' advancing the stored counter.
                Case (1)
                    'USER CHOICE IN COMPANY DIALOG: ONE DIGIT NUMBER
                    strLieferscheinNumber = Format((Start), "0").ToString
                Case (2)
                    'USER CHOICE IN COMPANY DIALOG: TWO DIGITS NUMBER WITH LEADING ZERO
                    strLieferscheinNumber = Format((Start), "00").ToString
                Case (3)
                    'USER CHOICE IN COMPANY DIALOG: THREE DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "000").ToString
                Case (4)
                    'USER CHOICE IN COMPANY DIALOG: FOUR DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "0000").ToString
                Case (5)
                    'USER CHOICE IN COMPANY DIALOG: FIVE DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "00000").ToString
                Case (6)
                    'USER CHOICE IN COMPANY DIALOG: SIX DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "000000").ToString
                Case Else
                    strLieferscheinNumber = Format((Start), "000").ToString
            End Select
            '****************************************************

            '5 WRITE THE INCREMENTED BACK TO DB
            Try
                ' The padded text is stored, and the next call reads it back through CInt: "0008"
                ' reads back as 8. If CInt above throws, the outer handler skips this update and
                ' the counter stays as it was. If only this update fails, a message is shown and
                ' strLieferscheinNumber is left empty.
                Dim strUpdate As String = "UPDATE DelNoteCompany SET DNNumber = '" & strLieferscheinNumber & "' WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                strLieferscheinNumber = String.Empty
            End Try

        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try
    End Sub
    '////////////////////////////////////////////////////////DELIVERY NOTE/////END

    Public Sub PreviousLieferscheinNumber()

        ' Same steps as PreviousInvoiceNumber against DelNoteCompany. The stored delivery-note
        ' number is formatted without adding one and nothing is written back.
        Dim Start As Integer
        Start = 1
        Dim intDigits As Integer
        intDigits = 4

        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            '1
            'GET (LAST USED) DELIVERY NUMBER OF MY COMPANY
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL1 As String = "SELECT DNNumber FROM DelNoteCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL1
                'SET THE strLieferscheinNumber VARIABLE WITH THE RECORDSET FROM THE CENTRAL DB STORE
                strLieferscheinNumber = OleDbCommandStore.ExecuteScalar()
                '****************************************************

            Catch ex As Exception
                ' The method continues after this message with whatever strLieferscheinNumber held
                ' from the previous call.
                MsgBox(ex.Message)
                Exit Try
            End Try
            '****************************************************

            '2
            'CONVERT TO STRING TO INTEGER
            Start = (CInt(strLieferscheinNumber))

            '****************************************************

            '3
            'GET DIGITS SET BY USER FOR DISPLAY OF DELIVERY NUMBER
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL3 As String = "SELECT DNDigits FROM DelNoteCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL3
                'SET THE intDigits VARIABLE
                intDigits = CInt(OleDbCommandStore.ExecuteScalar())

            Catch ex As Exception

            End Try
            '****************************************************

            '4 SET AMONG OTHERS BY USER ON DIALOG SHOWING MY COMPANY DATA.....
            Select Case (intDigits)

                Case (1)
                    'USER CHOICE IN COMPANY DIALOG: ONE DIGIT NUMBER
                    strLieferscheinNumber = Format((Start), "0").ToString
                    Exit Sub
                Case (2)
                    'USER CHOICE IN COMPANY DIALOG: TWO DIGITS NUMBER WITH LEADING ZERO
                    strLieferscheinNumber = Format((Start), "00").ToString
                    Exit Sub
                Case (3)
                    'USER CHOICE IN COMPANY DIALOG: THREE DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "000").ToString
                    Exit Sub
                Case (4)
                    'USER CHOICE IN COMPANY DIALOG: FOUR DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "0000").ToString
                    Exit Sub
                Case (5)
                    'USER CHOICE IN COMPANY DIALOG: FIVE DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "00000").ToString
                    Exit Sub
                Case (6)
                    'USER CHOICE IN COMPANY DIALOG: SIX DIGITS NUMBER WITH LEADING ZEROS
                    strLieferscheinNumber = Format((Start), "000000").ToString
                    Exit Sub
                Case Else
                    strLieferscheinNumber = Format((Start), "000").ToString
                    Exit Sub
            End Select
            '****************************************************
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()

        End Try


    End Sub
    '****************************************************
    'FIND PREVIOUS OFFERT NUMBER FROM OffertCompany WHERE ID = MyID
    'CONVERT TO INTEGER
    'WITH LEADING ZEROS: FORMAT~DISPLAY 0007
    'OFFERT NUMBER DIGITS: 1-6 WITH OR WITHOUT LEADING ZEROS
    '****************************************************
    Public Sub PreviousOffertNumber()

        ' Same steps as PreviousInvoiceNumber against OffertCompany. The stored quote number is
        ' formatted without adding one and nothing is written back.
        Dim Start As Integer
        Start = 1
        Dim intDigits As Integer
        intDigits = 4

        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            '1
            'GET (LAST USED) OFFERT NUMBER OF MY COMPANY
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL1 As String = "SELECT OFNumber FROM OffertCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL1
                'SET THE strOffertNumber VARIABLE WITH THE RECORDSET FROM THE CENTRAL DB STORE
                strOffertNumber = OleDbCommandStore.ExecuteScalar()
                '****************************************************

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Try
            End Try
            '****************************************************

            '2
            'CONVERT TO STRING TO INTEGER
            Start = (CInt(strOffertNumber))

            '****************************************************

            '3
            'GET DIGITS SET BY USER FOR DISPLAY OF OFFERT NUMBER
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL3 As String = "SELECT OFDigits FROM OffertCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL3
                'SET THE intDigits VARIABLE
                intDigits = CInt(OleDbCommandStore.ExecuteScalar())

            Catch ex As Exception

            End Try
            '****************************************************

            '4 SET AMONG OTHERS BY USER ON DIALOG SHOWING MY COMPANY DATA.....
            Select Case (intDigits)

                Case (1)
                    'USER CHOICE IN COMPANY DIALOG: ONE DIGIT NUMBER
                    strOffertNumber = Format((Start), "0").ToString
                    Exit Sub
                Case (2)
                    'USER CHOICE IN COMPANY DIALOG: TWO DIGITS NUMBER WITH LEADING ZERO
                    strOffertNumber = Format((Start), "00").ToString
                    Exit Sub
                Case (3)
                    'USER CHOICE IN COMPANY DIALOG: THREE DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "000").ToString
                    Exit Sub
                Case (4)
                    'USER CHOICE IN COMPANY DIALOG: FOUR DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "0000").ToString
                    Exit Sub
                Case (5)
                    'USER CHOICE IN COMPANY DIALOG: FIVE DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "00000").ToString
                    Exit Sub
                Case (6)
                    'USER CHOICE IN COMPANY DIALOG: SIX DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "000000").ToString
                    Exit Sub
                Case Else
                    strOffertNumber = Format((Start), "000").ToString
                    Exit Sub
            End Select
            '****************************************************
        Catch ex As Exception

        Finally
            OleDbConnectionStore.Close()

        End Try

    End Sub
    '****************************************************
    'FIND NEXT OFFERT NUMBER FROM OffertCompany WHERE ID = MyID
    'CONVERT TO INTEGER
    'WITH LEADING ZEROS: FORMAT~DISPLAY 0007
    'OFFERT NUMBER DIGITS: 1-6 WITH OR WITHOUT LEADING ZEROS
    '****************************************************
    Public Sub NextOffertNumber()
        ' Same steps as NextLieferscheinNumber against OffertCompany. Example: stored "012" with
        ' OFDigits 3 gives "013", which becomes the new OFNumber.
        Dim Start As Integer
        Start = 1
        Dim intDigits As Integer
        intDigits = 4

        Try
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            '1  GET ACTUAL OFFERT NUMBER FROM OffertCompany BY COMPANY ID
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL1 As String = "SELECT OFNumber FROM OffertCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL1
                'SET THE strOffertNumber VARIABLE WITH THE RECORDSET FROM THE CENTRAL DB STORE
                strOffertNumber = OleDbCommandStore.ExecuteScalar()
                '****************************************************
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Try
            End Try
            '****************************************************

            '2 MAKE OF Int and increment by 1 as ther is no default value for an indexed value
            Start = (CInt(strOffertNumber))
            Start = Start + 1

            '****************************************************
            '3 GET DIGITS SET BY USER FOR DISPLAY OF OFFERT NUMBER
            Try
                'CHANGE COMMAND TEXT (MOST LIKELY THE SQL STATEMENT)
                Dim strSQL3 As String = "SELECT OFDigits FROM OffertCompany WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strSQL3
                'SET THE intDigits VARIABLE
                intDigits = CInt(OleDbCommandStore.ExecuteScalar())
            Catch ex As Exception
            End Try
            '****************************************************

            '****************************************************
            '4 SET AMONG OTHERS BY USER ON DIALOG SHOWING MY COMPANY DATA.....

            Select Case (intDigits)
                ' These cases have no Exit Sub, so the write-back below always runs after
                ' formatting. Adding one would hand out a quote number without advancing OFNumber.
                Case (1)
                    'USER CHOICE IN COMPANY DIALOG: ONE DIGIT NUMBER
                    strOffertNumber = Format((Start), "0").ToString
                Case (2)
                    'USER CHOICE IN COMPANY DIALOG: TWO DIGITS NUMBER WITH LEADING ZERO
                    strOffertNumber = Format((Start), "00").ToString
                Case (3)
                    'USER CHOICE IN COMPANY DIALOG: THREE DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "000").ToString
                Case (4)
                    'USER CHOICE IN COMPANY DIALOG: FOUR DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "0000").ToString
                Case (5)
                    'USER CHOICE IN COMPANY DIALOG: FIVE DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "00000").ToString
                Case (6)
                    'USER CHOICE IN COMPANY DIALOG: SIX DIGITS NUMBER WITH LEADING ZEROS
                    strOffertNumber = Format((Start), "000000").ToString
                Case Else
                    strOffertNumber = Format((Start), "000").ToString
            End Select
            '****************************************************

            '5 WRITE THE INCREMENTED BACK TO DB
            Try
                ' The stored value is the padded text, read back through CInt on the next call. If
                ' CInt above throws, this update is skipped. If only this update fails, a message
                ' is shown and strOffertNumber is left empty.
                Dim strUpdate As String = "UPDATE OffertCompany SET OFNumber = '" & strOffertNumber & "' WHERE CompanyID = " & My.Settings.MyCompanyNo
                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                strOffertNumber = String.Empty
            End Try

        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try
    End Sub
    '////////////////////////////////////////////////////////OFFERT/////END


    Private Sub ButtonInvoiceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInvoiceList.Click
        ' The status text is set and the strip repainted before the dialog opens. ShowDialog
        ' blocks this handler until the dialog closes.
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        'HOURGLASS!!!
        Me.Cursor = Cursors.WaitCursor
        InvoiceListRequestor = "AllInvoices"
        prmPeriod = rm.GetString("String46")
        prmStatus = rm.GetString("String48")
        Try
            ' Disposal errors are ignored so that ShowDialog below still runs.
            DialogInvoiceList.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogInvoiceList.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub


    Private Sub SearchCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchCustomerToolStripMenuItem.Click

        ToolStrip1.Refresh()
        Try
            DialogCustomers.Dispose()
        Catch ex As Exception

        End Try

        Try
            CustomerRequestor = "SearchCustomerMenuItem"
            ' Show, not ShowDialog: the customer dialog is modeless and this handler returns at
            ' once. CustomerRequestor is set just before it opens.
            DialogCustomers.Show()
        Catch ex As Exception

        End Try
    End Sub




    ''' <summary>
    ''' Sets the same requester, period and status values as the toolbar button's handler, after
    ''' repainting the labels.
    ''' </summary>
    Private Sub AllInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllInvoicesToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        StatusLabelWait.Text = rm.GetString("String20")
        StatusLabelWait.Visible = True
        StatusStrip1.Refresh()
        'HOURGLASS!!!
        Me.Cursor = Cursors.WaitCursor
        InvoiceListRequestor = "AllInvoices"
        prmPeriod = rm.GetString("String46")
        prmStatus = rm.GetString("String48")
        Try
            DialogInvoiceList.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogInvoiceList.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ShowByInvoiceDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowByInvoiceDateToolStripMenuItem.Click
        ToolStrip1.Refresh()
        LabelMyBusiness.Refresh()
        LinkLabelWWW.Refresh()
        Try
            DialogInvoiceListFilter.Dispose()
        Catch ex As Exception
        End Try
        Try
            DialogInvoiceListFilter.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LetterToolStripMenuItem.Click
        ' Letter and A4 act as a pair: choosing one unchecks the other and sets the stored flag.
        ' False means Letter.
        A4ToolStripMenuItem.Checked = False
        My.Settings.A4Format = False
    End Sub

    Private Sub A4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ToolStripMenuItem.Click
        LetterToolStripMenuItem.Checked = False
        My.Settings.A4Format = True
    End Sub

    ''' <summary>
    ''' The checks are rebuilt from My.Settings.A4Format each time the menu opens, so both items
    ''' match the stored setting when shown. MyBln is True, so the second case is the A4 case.
    ''' </summary>
    Private Sub ReportsToolStripMenuItem_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.DropDownOpening
        Dim MyBln As Boolean = True
        Select Case My.Settings.A4Format
            Case False
                A4ToolStripMenuItem.Checked = False
                LetterToolStripMenuItem.Checked = True
            Case MyBln
                A4ToolStripMenuItem.Checked = True
                LetterToolStripMenuItem.Checked = False
        End Select
    End Sub

    '****************************************************
    Public Sub InvoiceInProgress()

        ' Marks the invoice as being edited. The user name from ComputerUser goes into WertTextA
        ' of the 'InvoiceInProgress' row of Settings, and WertBoolean is set to TRUE. All errors
        ' are swallowed, so the caller cannot tell whether the mark was set.
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If
            Try
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = ?, WertBoolean = TRUE WHERE SettingName = 'InvoiceInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                ' The command object is shared by every method here. Parameters are cleared before
                ' use and again afterwards, also on failure, so nothing is left on it for the next
                ' statement.
                OleDbCommandStore.Parameters.Clear()
                ' OleDb matches parameters by position, not by name, so this one value fills the
                ' single ? in the statement. Appending "" turns a Nothing user name into an empty
                ' string, so the parameter always has a value.
                OleDbCommandStore.Parameters.AddWithValue("?", CStr(ComputerUser()) & "")
                OleDbCommandStore.ExecuteNonQuery()
                OleDbCommandStore.Parameters.Clear()
            Catch ex As Exception
                OleDbCommandStore.Parameters.Clear()
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try

    End Sub

    Public Sub InvoiceFreigeben()
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If


            Try
                ' Releases the mark: WertTextA goes back to NULL and WertBoolean to FALSE. Only
                ' the row named 'InvoiceInProgress' is touched.
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = NULL, WertBoolean = FALSE WHERE SettingName = 'InvoiceInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same statement as DeliveryNoteFreigeben. Both clear the 'DeliveryNoteInProgress'
    ''' row.
    ''' </summary>
    Public Sub LieferscheinFreigeben()
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If
            Try
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = NULL, WertBoolean = FALSE WHERE SettingName = 'DeliveryNoteInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try
    End Sub


    '****************************************************

    Public Sub DeliveryNoteInProgress()

        ' Same steps as InvoiceInProgress for the 'DeliveryNoteInProgress' row. Errors are
        ' swallowed here as well.
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If
            Try
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = ?, WertBoolean = TRUE WHERE SettingName = 'DeliveryNoteInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.Parameters.Clear()
                OleDbCommandStore.Parameters.AddWithValue("?", CStr(ComputerUser()) & "")
                OleDbCommandStore.ExecuteNonQuery()
                OleDbCommandStore.Parameters.Clear()
            Catch ex As Exception
                OleDbCommandStore.Parameters.Clear()
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try

    End Sub
    '****************************************************

    Public Sub DeliveryNoteFreigeben()
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If


            Try
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = NULL, WertBoolean = FALSE WHERE SettingName = 'DeliveryNoteInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try
    End Sub
    Public Sub OffertInProgress()

        ' Same steps as InvoiceInProgress for the 'OffertInProgress' row. Errors are swallowed
        ' here as well.
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If
            Try
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = ?, WertBoolean = TRUE WHERE SettingName = 'OffertInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.Parameters.Clear()
                OleDbCommandStore.Parameters.AddWithValue("?", CStr(ComputerUser()) & "")
                OleDbCommandStore.ExecuteNonQuery()
                OleDbCommandStore.Parameters.Clear()
            Catch ex As Exception
                OleDbCommandStore.Parameters.Clear()
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try

    End Sub

    Public Sub OffertFreigeben()

        ' Clears the 'OffertInProgress' mark. Failures are silent, so the row may still name a
        ' user afterwards.
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            Try
                Dim strUpdate As String = "UPDATE Settings SET WertTextA = NULL, WertBoolean = FALSE WHERE SettingName = 'OffertInProgress'"

                OleDbCommandStore.CommandText = strUpdate
                OleDbCommandStore.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Returns the user name stored by InvoiceInProgress. If the query throws, the result is an
    ''' empty string. If no row matches, ExecuteScalar yields Nothing. If the connection cannot be
    ''' opened, Rechnungsschreiber is left as it was, so the previous result is returned.
    ''' </summary>
    Public Function CurrentInvoiceWriter() As String
        Try
            'OPEN A CONNECTION
            If OleDbConnectionStore.State = ConnectionState.Closed Then
                OleDbConnectionStore.Open()
            End If

            Try
                Dim strSelect1 As String = "SELECT WertTextA FROM Settings WHERE SettingName = 'InvoiceInProgress'"

                OleDbCommandStore.CommandText = strSelect1
                'SET THE ISSUER VARIABLE WITH THE RECORDSET FROM THE CENTRAL DB STORE
                Rechnungsschreiber = OleDbCommandStore.ExecuteScalar()
            Catch ex As Exception
                Rechnungsschreiber = String.Empty
            End Try

        Catch ex As Exception
        Finally
            OleDbConnectionStore.Close()
        End Try

        Return Rechnungsschreiber
    End Function

End Class
