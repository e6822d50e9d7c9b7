''' <summary>
''' A Windows Forms dialog for browsing and editing the Supplier table of a typed dataset, with its
''' own navigation, new and delete buttons driving a hidden BindingNavigator through PerformClick.
''' Load points both adapters at the store connection, restores the saved size, fills the table in
''' the configured sort order and preselects the supplier whose number the product dialog shows. New
''' rows get the highest existing number plus one, and edits to the number column are checked
''' against every other row. Closing saves through the TableAdapterManager, then refreshes the
''' product dialog's supplier data, stores the size and recounts suppliers on the main form.
''' Homepage and e-mail open through an internal browser form, the default browser or a mailto link.
''' </summary>
Public Class DialogSupplier
    ''' <summary>
    ''' Looks up the localized message texts that the homepage and e-mail buttons show.
    ''' </summary>
    Private rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())
    Dim Zeile As Integer

    'Cancel
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ' Save.
    Private Sub SupplierBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.SupplierBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)
    End Sub

    ''' <summary>
    ''' Hides the main form's wait label and resets its cursor once this dialog is active.
    ''' </summary>
    Private Sub DialogSupplier_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        FORM_MAIN.StatusLabelWait.Visible = False
        FORM_MAIN.Cursor = Cursors.Default

    End Sub

    Private Sub DialogSupplier_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Every step has its own Try. A failed save is shown: OK still lets the product dialog
        ' refresh and the size be stored, Cancel keeps the dialog open.
        Try
            ' Validate commits the value still in the editing control, and EndEdit pushes it into
            ' the row; without both, the last typed change would be missing from UpdateAll.
            Me.Validate()
            Me.SupplierBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)
        Catch ex As Exception
            If MessageBox.Show(ex.Message, "BusinessManager", MessageBoxButtons.OKCancel, _
                MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                ' Cancelling the close also skips the refresh, size and count steps below, so they
                ' only run when the form really closes.
                e.Cancel = True
                Exit Sub
            End If
        End Try


        Try
            ' Refills the product dialog's own copy of the Supplier table so it shows the rows
            ' just saved here.
            DialogProducts.SupplierTableAdapter.Fill(DialogProducts.StoreDataSetProducts.Supplier)
        Catch ex As Exception
            '_Nothing
        End Try

        Try
            ' Runs after the refill so the combo box is rebuilt from the fresh supplier rows.
            DialogProducts.FillSupplierNameComboBox()
        Catch ex As Exception
            '_Nothing
        End Try

        Try
            ' The size stored here is what Load reads back on the next opening.
            My.Settings.SupplierHeight = Me.Height
            My.Settings.SupplierWidth = Me.Width
        Catch ex As Exception
            '_Nothing
        End Try

        Try
            ' Runs last so the main form counts the suppliers after the save.
            FORM_MAIN.CountSuppliers()
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub
    Private Sub DialogSupplier_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' An apostrophe typed here is refused: a localized notice is shown and Handled stops the
        ' character from being entered.
        If e.KeyChar = "'" Then
            MsgBox(FORM_MAIN.rm.GetString("String142"), MsgBoxStyle.Information, "BusinessManager")
            e.Handled = True
        End If
    End Sub

    Private Sub DialogSupplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoBindings.FollowNewRows(components)

        Dim Zeile As DataGridViewRow

        '***************************************************************
        Dim DefaultLocation As New Point(0, 0)
        ' A location of (0,0) is taken to mean the form has not been placed yet, so it is centred
        ' instead.
        If Me.Location = DefaultLocation Then Me.CenterToScreen()

        'set the height and width
        Me.Height = My.Settings.SupplierHeight
        Me.Width = My.Settings.SupplierWidth

        ' Both adapters get the same store connection string, so the fill and the later UpdateAll
        ' work on the same database.
        Me.SupplierTableAdapter.Connection.ConnectionString = getConnStore()
        Me.TableAdapterManager.Connection.ConnectionString = getConnStore()


        'Buttons zuweisen
        Me.SupplierBindingNavigator.Visible = False
        ' The navigator is hidden, but its items still perform the moves, adds and deletes; only
        ' their images are copied onto the form's own buttons.
        Me.ButtonFirst.Image = Me.SupplierBindingNavigator.MoveFirstItem.Image
        Me.ButtonPrevious.Image = Me.SupplierBindingNavigator.MovePreviousItem.Image
        Me.ButtonNext.Image = Me.SupplierBindingNavigator.MoveNextItem.Image
        Me.ButtonMoveLast.Image = Me.SupplierBindingNavigator.MoveLastItem.Image
        Me.ButtonNewItem.Image = Me.SupplierBindingNavigator.AddNewItem.Image
        Me.ButtonDelete.Image = Me.SupplierBindingNavigator.DeleteItem.Image

        '*** load the information
        Select Case My.Settings.SortSupplierBy
            ' The setting is matched in both English and German spellings; any other value falls
            ' back to the unsorted Fill.
            Case "Number", "Nummer"
                Me.SupplierTableAdapter.FillBySupplierNo(Me.StoreDataSetProducts.Supplier)
            Case "Supplier", "Name"
                Me.SupplierTableAdapter.FillBySupplierName(Me.StoreDataSetProducts.Supplier)
            Case Else
                Me.SupplierTableAdapter.Fill(Me.StoreDataSetProducts.Supplier)
        End Select

        'change to the Products entry in the DgV
        If DialogProducts.Visible = True Then
            ' Any error while searching only leaves the grid without a selection.
            Try
                Me.SupplierDataGridView.ClearSelection()

                Dim SuchNummer As String
                ' The product dialog's supplier number is the value to find in column 1.
                SuchNummer = DialogProducts.SupplierNoTextBox.Text


                ' Each row whose column 1 equals that number is selected, so duplicates would all
                ' be highlighted; the comparison of the cell object with the string is late-bound.
                For Each Zeile In Me.SupplierDataGridView.Rows
                    'jede Zeile durchgehen
                    'Spalte[1] ist die Nummerspalte
                    If Zeile.Cells(1).Value = SuchNummer Then
                        'die Nummer ist gleich
                        Zeile.Selected = True
                    End If
                Next
            Catch exception As System.Exception
            End Try
        End If

        'autoresize the row
        Try
            ' With the setting on, text wraps and row heights follow all cells except headers;
            ' otherwise wrapping and row auto-sizing are turned off.
            Dim SupplierAutoResizeRow As Boolean = My.Settings.SupplierAutoResizeRow
            If SupplierAutoResizeRow = True Then
                Me.SupplierDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.SupplierDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
            Else
                Me.SupplierDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.NotSet
                Me.SupplierDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            End If
        Catch exception As System.Exception
        End Try


    End Sub

    Private Sub SupplierBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierBindingNavigatorSaveItem.Click
        ' Same save steps as on closing, but here a failure is not caught.
        Me.Validate()
        Me.SupplierBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.StoreDataSetProducts)

    End Sub


    'BUTTONS - Navigation - 1-2-3-4
    Private Sub ButtonFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFirst.Click
        Try
            ' The four navigation buttons forward to the hidden navigator's items and ignore any
            ' error, such as on an empty table.
            Me.BindingNavigatorMoveFirstItem.PerformClick()
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub
    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        Try
            Me.BindingNavigatorMovePreviousItem.PerformClick()
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        Try
            Me.BindingNavigatorMoveNextItem.PerformClick()
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub
    Private Sub ButtonMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveLast.Click
        Try
            Me.BindingNavigatorMoveLastItem.PerformClick()
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub

    'New Item
    Private Sub ButtonNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewItem.Click
        Dim Nummerhoechste As Integer = 0
        Dim NummerAktuell As Integer = 0

        Dim Zeile As DataGridViewRow


        'Find the highest Number
        Try
            ' Column 1 holds the supplier number; the loop keeps the largest one.
            For Each Zeile In Me.SupplierDataGridView.Rows
                'jede Zeile durchgehen
                'Spalte[1] ist die Nummerspalte
                Try
                    ' When a cell cannot convert, such as an empty one, NummerAktuell keeps the
                    ' previous row's value, so the maximum is not changed. Example: numbers 3, 7
                    ' and an empty cell give 7, and the new row gets 8; an empty table gives 1.
                    NummerAktuell = Zeile.Cells(1).Value
                Catch ex As Exception
                    '_Nothing
                End Try
                If NummerAktuell > Nummerhoechste Then
                    Nummerhoechste = CInt(NummerAktuell)
                End If
            Next
        Catch ex As Exception
            '_Nothing
        End Try

        Try
            ' Adds the new row through the navigator, which moves the binding position onto it.
            Me.BindingNavigatorAddNewItem.PerformClick()
        Catch ex As Exception
            '_Nothing
        End Try

        Try
            'Supplier Number
            ' After AddNew the binding position is on the new row, the row to number. (Mono's grid
            ' has no current row when this is the first one.)
            Dim SupplierLastRow As DataGridViewRow = Me.SupplierDataGridView.Rows(Me.SupplierBindingSource.Position)
            SupplierLastRow.Cells(1).Value = Nummerhoechste + 1
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current supplier, asking first when it has a name, and keeps the selection near
    ''' the removed row.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

        Dim CurrentRow As DataGridViewRow = Me.SupplierDataGridView.CurrentRow
        ' With no current row there is nothing to delete.
        If CurrentRow Is Nothing Then Exit Sub
        ' Mono's BindingSource lands one row further on than .NET after the removal (its grid does
        ' not): the position is set back to the row's place.
        Dim position As Integer = Me.SupplierBindingSource.Position

        'check if deletion is allowed
        Dim SMSupplierName As String = String.Empty
        ' Column 2 holds the supplier name; a database null turns into an empty string here, so a
        ' nameless row is deleted without asking.
        SMSupplierName = CurrentRow.Cells(2).Value.ToString()

        If SMSupplierName = String.Empty Then
            Try
                Me.BindingNavigatorDeleteItem.PerformClick()
                ' The position is clamped to the new last row. Example: with five rows, deleting
                ' the row at position 3 leaves position 3, while deleting the one at position 4
                ' moves to position 3.
                Me.SupplierBindingSource.Position = Math.Min(position, Me.SupplierBindingSource.Count - 1)
            Catch ex As Exception
                '_Nothing
            End Try
        Else
            Dim ret As DialogResult
            ret = MessageBox.Show("Delete Supplier " & SMSupplierName & "?", "My Business", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            Select Case ret
                ' Cancel leaves the row in place.
                Case DialogResult.Cancel

                Case DialogResult.OK
                    Try
                        Me.BindingNavigatorDeleteItem.PerformClick()
                        Me.SupplierBindingSource.Position = Math.Min(position, Me.SupplierBindingSource.Count - 1)
                    Catch ex As Exception
                        '_Nothing
                    End Try
            End Select
        End If
    End Sub


    'Close-Button
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' Closing with OK goes through FormClosing, which saves and refreshes the product dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    'Position
    Private Sub SupplierBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierBindingSource.PositionChanged
        Try
            ' Shows the one-based position against the row count, for example "1 / 12" on the
            ' first of twelve rows.
            Me.TextBoxPosition.Text = CStr((Me.SupplierBindingSource.Position + 1)) & " / " & Me.SupplierBindingSource.Count
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub

    'homepage and email
    Private Sub SupplierDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SupplierDataGridView.CellContentClick
        ' The click is routed by the name of the column the current cell belongs to; other columns
        ' do nothing.
        Select Case SupplierDataGridView.CurrentCell.OwningColumn.Name
            Case "ColumnSupplierHomepage"
                SupplierDataGridView.CurrentCell.Selected = False 'workaround!
                Dim HomepageAddress As String
                Try
                    HomepageAddress = Me.SupplierDataGridView.CurrentRow.Cells("ColumnSupplierHomepage").Value
                    GoToSupplierHomepage(HomepageAddress)
                Catch ex As Exception
                    '_Nothing
                End Try
            Case "ColumnEMail"
                SupplierDataGridView.CurrentCell.Selected = False 'workaround!
                Dim EMailAddress As String
                Try
                    ' The address is trimmed before it is put into the mailto link.
                    EMailAddress = Me.SupplierDataGridView.CurrentRow.Cells("ColumnEMail").Value.ToString.Trim
                    Try
                        WriteEMailToSupplier(EMailAddress)
                    Catch ex As Exception
                        '_Nothing
                    End Try
                Catch ex As Exception
                    '_Nothing
                End Try
        End Select
    End Sub
    ''' <summary>
    ''' Opens an address either in the application's browser form or, when the internal-browser
    ''' setting is off, through the shell's default handler.
    ''' </summary>
    Private Sub GoToSupplierHomepage(ByVal HomepageAddress As String)
        If My.Settings.UseInternalBrowser = True Then
            'internet browser
            Try
                ' Disposing the default form instance first means the next reference creates a
                ' fresh browser form.
                FormWebBrowser.Dispose()
            Catch ex As Exception
                '_Nothing
            End Try

            Try
                FormWebBrowser.Show()
                ' Shows the raw address at once, before it is parsed.
                FormWebBrowser.ComboBoxURL.Text = HomepageAddress 'feedback
            Catch ex As Exception
                '_Nothing
            End Try

            Try
                'with http
                Dim httpAddress As New Uri(HomepageAddress)
                FormWebBrowser.WebBrowser1.Url = httpAddress
                'show the link
                Try
                    ' Replaces the shown text with the parsed URL the browser control actually
                    ' got.
                    FormWebBrowser.ComboBoxURL.Text = FormWebBrowser.WebBrowser1.Url.ToString
                Catch ex As Exception
                    '_Nothing
                End Try
            Catch ex As Exception
                'without http
                Try
                    Dim wwwAddress As New Uri("http://" & HomepageAddress)
                    FormWebBrowser.WebBrowser1.Url = wwwAddress
                Catch ex2 As Exception
                    '_Nothing
                End Try
            End Try
        Else
            'default-browser change to the homepage
            Try
                Try
                    'set homepage
                    Process.Start(HomepageAddress)
                Catch ex As Exception
                    '_Nothing
                End Try
            Catch ex As Exception
                'existiert auch nicht
                Try
                    FormWebBrowser.Dispose()
                Catch ex2 As Exception
                    '_Nothing
                End Try

                Try
                    FormWebBrowser.Show()
                    FormWebBrowser.ComboBoxURL.Text = My.Settings.MyHomepage
                Catch ex2 As Exception
                    '_Nothing
                End Try

                Try
                    'with http
                    Dim httpAddress As New Uri(My.Settings.MyHomepage)
                    FormWebBrowser.WebBrowser1.Url = httpAddress
                    'show the link
                    Try
                        FormWebBrowser.ComboBoxURL.Text = FormWebBrowser.WebBrowser1.Url.ToString
                    Catch ex2 As Exception
                        '_Nothing
                    End Try
                Catch ex2 As Exception
                    'without http
                    Try
                        Dim wwwAddress As New Uri("http://" & My.Settings.MyHomepage)
                        FormWebBrowser.WebBrowser1.Url = wwwAddress
                    Catch ex3 As Exception
                        '_Nothing
                    End Try
                End Try
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Only edits in column 1, the supplier number, are checked for duplicates.
    ''' </summary>
    Private Sub SupplierDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SupplierDataGridView.CellEndEdit
        If SupplierDataGridView.CurrentCell.ColumnIndex = 1 Then
            Zeile = CInt(SupplierDataGridView.CurrentCellAddress.Y.ToString)
            CheckSupplierNumber()
        End If
    End Sub
    ''' <summary>
    ''' Compares the number in the current cell with the number in every other row and, on a match,
    ''' shows a message and clears the edited cell to a database null.
    ''' </summary>
    Private Sub CheckSupplierNumber()
        Dim SupplierNoRowToCheck As Integer = 0
        Try
            ' A value that cannot convert leaves 0 as the number to check.
            SupplierNoRowToCheck = SupplierDataGridView.CurrentCell.Value
        Catch ex As Exception
            '_Nothing
        End Try

        Dim ZeileAkt As String = String.Empty
        Try
            ' The current row index is held as a string and compared as text with each row's index
            ' string below.
            ZeileAkt = SupplierDataGridView.CurrentRow.Index
        Catch ex As Exception
            '_Nothing
        End Try

        Dim Nummerhoechste As Integer = 0
        Dim NummerAktuell As Integer = 0
        Dim SupplierDataGridViewRow As DataGridViewRow

        Dim ZeileDgV As String

        Try
            For Each SupplierDataGridViewRow In SupplierDataGridView.Rows

                Try
                    ' A row whose number cannot convert, such as an empty one, is not compared.
                    NummerAktuell = SupplierDataGridViewRow.Cells(1).Value
                Catch ex As Exception
                    Continue For
                End Try


                ZeileDgV = SupplierDataGridViewRow.Index.ToString

                ' The edited row itself is skipped, so a number is never reported as its own
                ' duplicate.
                If ZeileAkt = ZeileDgV Then
                    'if the row is the one just edited
                Else
                    If NummerAktuell = SupplierNoRowToCheck Then
                        MsgBox("Supplier number " & NummerAktuell & " already exists!")
                        ' Example: rows 0 to 2 hold 1, 2 and 3, and row 2 is changed to 1; row 0
                        ' matches, the message appears and row 2's number is emptied.
                        SupplierDataGridView.Rows(ZeileAkt).Cells(1).Value = DBNull.Value
                    End If
                End If
            Next
        Catch ex2 As Exception
            '_Nothing
        End Try
    End Sub
    Private Sub ButtonHomepage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHomepage.Click
        Dim Homepagetext As String = ""
        Dim SupplierName As String = ""
        Try
            SupplierName = Me.SupplierDataGridView.CurrentRow.Cells("ColumnSupplierName").Value
            ' A database null in the homepage cell cannot be assigned to a String and throws,
            ' which leads to the localized "no homepage" notice below.
            Homepagetext = Me.SupplierDataGridView.CurrentRow.Cells("ColumnSupplierHomepage").Value
            Try
                GoToSupplierHomepage(Homepagetext)
            Catch ex As Exception
                '_Nothing
            End Try
        Catch ex As Exception
            'Kein Homepage-Name eingegeben
            MessageBox.Show(rm.GetString("String128"), rm.GetString("String129") & " " & SupplierName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub ButtonEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEMail.Click
        Dim EMailText As String = ""
        Dim SupplierName As String = ""
        Try
            SupplierName = Me.SupplierDataGridView.CurrentRow.Cells("ColumnSupplierName").Value
            ' A database null turns into an empty string here, which the check below reports as a
            ' missing e-mail address.
            EMailText = Me.SupplierDataGridView.CurrentRow.Cells("ColumnEMail").Value.ToString.Trim

            If EMailText = "" Then
                'Kein EMail-Name eingegeben
                MessageBox.Show(rm.GetString("String130"), rm.GetString("String129") & " " & SupplierName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Try
                WriteEMailToSupplier(EMailText)
            Catch ex As Exception
                '_Nothing
            End Try
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub
    Private Sub WriteEMailToSupplier(ByVal EMailAddress As String)
        Try
            ' Opens the shell's mail handler with the address and an empty subject and body.
            Process.Start("mailto:" & EMailAddress & "?subject= " & "&Body=")
        Catch ex As Exception
            '_Nothing
        End Try
    End Sub

End Class
