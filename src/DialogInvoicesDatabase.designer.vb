<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogInvoicesDatabase
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogInvoicesDatabase))
        Me.ButtonNewDatabase = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxHide = New System.Windows.Forms.CheckBox()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.LabelDBName = New System.Windows.Forms.Label()
        Me.LabelDatabaseName = New System.Windows.Forms.Label()
        Me.LabelInvoices = New System.Windows.Forms.Label()
        Me.DateTimePickerMonth = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerYear = New System.Windows.Forms.DateTimePicker()
        Me.TabControlInvoiceDatabase = New System.Windows.Forms.TabControl()
        Me.TabPageSelectDatabase = New System.Windows.Forms.TabPage()
        Me.GroupBoxInvoices = New System.Windows.Forms.GroupBox()
        Me.LabelDB = New System.Windows.Forms.Label()
        Me.LabelTotalInv = New System.Windows.Forms.Label()
        Me.LabelInv = New System.Windows.Forms.Label()
        Me.LabelPeriodSelected = New System.Windows.Forms.Label()
        Me.LabelSelectedDBName = New System.Windows.Forms.Label()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPageCreateDatabase = New System.Windows.Forms.TabPage()
        Me.OleDbConnectionInvoices = New System.Data.OleDb.OleDbConnection()
        Me.OleDbCommandInvoices = New System.Data.OleDb.OleDbCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.TabControlInvoiceDatabase.SuspendLayout()
        Me.TabPageSelectDatabase.SuspendLayout()
        Me.GroupBoxInvoices.SuspendLayout()
        Me.TabPageCreateDatabase.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonNewDatabase
        '
        resources.ApplyResources(Me.ButtonNewDatabase, "ButtonNewDatabase")
        Me.ButtonNewDatabase.Name = "ButtonNewDatabase"
        Me.ToolTip1.SetToolTip(Me.ButtonNewDatabase, resources.GetString("ButtonNewDatabase.ToolTip"))
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Name = "ButtonClose"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxHide)
        Me.GroupBox1.Controls.Add(Me.ButtonCancel)
        Me.GroupBox1.Controls.Add(Me.LabelDBName)
        Me.GroupBox1.Controls.Add(Me.LabelDatabaseName)
        Me.GroupBox1.Controls.Add(Me.LabelInvoices)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerMonth)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerYear)
        Me.GroupBox1.Controls.Add(Me.ButtonNewDatabase)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBoxHide
        '
        resources.ApplyResources(Me.CheckBoxHide, "CheckBoxHide")
        Me.CheckBoxHide.Checked = My.MySettings.Default.HideSampleDatabase
        Me.CheckBoxHide.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "HideSampleDatabase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxHide.Name = "CheckBoxHide"
        Me.CheckBoxHide.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'LabelDBName
        '
        resources.ApplyResources(Me.LabelDBName, "LabelDBName")
        Me.LabelDBName.ForeColor = System.Drawing.Color.Navy
        Me.LabelDBName.Name = "LabelDBName"
        '
        'LabelDatabaseName
        '
        resources.ApplyResources(Me.LabelDatabaseName, "LabelDatabaseName")
        Me.LabelDatabaseName.ForeColor = System.Drawing.Color.Navy
        Me.LabelDatabaseName.Name = "LabelDatabaseName"
        '
        'LabelInvoices
        '
        resources.ApplyResources(Me.LabelInvoices, "LabelInvoices")
        Me.LabelInvoices.ForeColor = System.Drawing.Color.Navy
        Me.LabelInvoices.Name = "LabelInvoices"
        '
        'DateTimePickerMonth
        '
        Me.DateTimePickerMonth.Checked = False
        Me.DateTimePickerMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        resources.ApplyResources(Me.DateTimePickerMonth, "DateTimePickerMonth")
        Me.DateTimePickerMonth.Name = "DateTimePickerMonth"
        Me.DateTimePickerMonth.ShowCheckBox = True
        Me.DateTimePickerMonth.ShowUpDown = True
        '
        'DateTimePickerYear
        '
        Me.DateTimePickerYear.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        resources.ApplyResources(Me.DateTimePickerYear, "DateTimePickerYear")
        Me.DateTimePickerYear.Name = "DateTimePickerYear"
        Me.DateTimePickerYear.ShowUpDown = True
        '
        'TabControlInvoiceDatabase
        '
        Me.TabControlInvoiceDatabase.Controls.Add(Me.TabPageSelectDatabase)
        Me.TabControlInvoiceDatabase.Controls.Add(Me.TabPageCreateDatabase)
        resources.ApplyResources(Me.TabControlInvoiceDatabase, "TabControlInvoiceDatabase")
        Me.TabControlInvoiceDatabase.Name = "TabControlInvoiceDatabase"
        Me.TabControlInvoiceDatabase.SelectedIndex = 0
        Me.TabControlInvoiceDatabase.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'TabPageSelectDatabase
        '
        Me.TabPageSelectDatabase.Controls.Add(Me.GroupBoxInvoices)
        resources.ApplyResources(Me.TabPageSelectDatabase, "TabPageSelectDatabase")
        Me.TabPageSelectDatabase.Name = "TabPageSelectDatabase"
        Me.TabPageSelectDatabase.UseVisualStyleBackColor = True
        '
        'GroupBoxInvoices
        '
        Me.GroupBoxInvoices.Controls.Add(Me.LabelDB)
        Me.GroupBoxInvoices.Controls.Add(Me.LabelTotalInv)
        Me.GroupBoxInvoices.Controls.Add(Me.ButtonClose)
        Me.GroupBoxInvoices.Controls.Add(Me.LabelInv)
        Me.GroupBoxInvoices.Controls.Add(Me.LabelPeriodSelected)
        Me.GroupBoxInvoices.Controls.Add(Me.LabelSelectedDBName)
        Me.GroupBoxInvoices.Controls.Add(Me.ButtonSelect)
        Me.GroupBoxInvoices.Controls.Add(Me.ListView1)
        resources.ApplyResources(Me.GroupBoxInvoices, "GroupBoxInvoices")
        Me.GroupBoxInvoices.Name = "GroupBoxInvoices"
        Me.GroupBoxInvoices.TabStop = False
        '
        'LabelDB
        '
        resources.ApplyResources(Me.LabelDB, "LabelDB")
        Me.LabelDB.ForeColor = System.Drawing.Color.Navy
        Me.LabelDB.Name = "LabelDB"
        '
        'LabelTotalInv
        '
        resources.ApplyResources(Me.LabelTotalInv, "LabelTotalInv")
        Me.LabelTotalInv.ForeColor = System.Drawing.Color.Navy
        Me.LabelTotalInv.Name = "LabelTotalInv"
        '
        'LabelInv
        '
        resources.ApplyResources(Me.LabelInv, "LabelInv")
        Me.LabelInv.ForeColor = System.Drawing.Color.Navy
        Me.LabelInv.Name = "LabelInv"
        '
        'LabelPeriodSelected
        '
        resources.ApplyResources(Me.LabelPeriodSelected, "LabelPeriodSelected")
        Me.LabelPeriodSelected.ForeColor = System.Drawing.Color.Navy
        Me.LabelPeriodSelected.Name = "LabelPeriodSelected"
        '
        'LabelSelectedDBName
        '
        resources.ApplyResources(Me.LabelSelectedDBName, "LabelSelectedDBName")
        Me.LabelSelectedDBName.ForeColor = System.Drawing.Color.Navy
        Me.LabelSelectedDBName.Name = "LabelSelectedDBName"
        '
        'ButtonSelect
        '
        resources.ApplyResources(Me.ButtonSelect, "ButtonSelect")
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ToolTip1.SetToolTip(Me.ButtonSelect, resources.GetString("ButtonSelect.ToolTip"))
        Me.ButtonSelect.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.HideSelection = False
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "journalentryBM.ico")
        '
        'TabPageCreateDatabase
        '
        Me.TabPageCreateDatabase.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPageCreateDatabase, "TabPageCreateDatabase")
        Me.TabPageCreateDatabase.Name = "TabPageCreateDatabase"
        Me.TabPageCreateDatabase.UseVisualStyleBackColor = True
        '
        'OleDbCommandInvoices
        '
        Me.OleDbCommandInvoices.Connection = Me.OleDbConnectionInvoices
        '
        'DialogInvoicesDatabase
        '
        Me.AcceptButton = Me.ButtonSelect
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.Controls.Add(Me.TabControlInvoiceDatabase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "DialogInvoicesDatabase"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControlInvoiceDatabase.ResumeLayout(False)
        Me.TabPageSelectDatabase.ResumeLayout(False)
        Me.GroupBoxInvoices.ResumeLayout(False)
        Me.GroupBoxInvoices.PerformLayout()
        Me.TabPageCreateDatabase.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonNewDatabase As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePickerYear As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControlInvoiceDatabase As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSelectDatabase As System.Windows.Forms.TabPage
    Friend WithEvents TabPageCreateDatabase As System.Windows.Forms.TabPage
    Friend WithEvents LabelDatabaseName As System.Windows.Forms.Label
    Friend WithEvents LabelInvoices As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBoxInvoices As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents LabelSelectedDBName As System.Windows.Forms.Label
    Friend WithEvents OleDbConnectionInvoices As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommandInvoices As System.Data.OleDb.OleDbCommand
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelPeriodSelected As System.Windows.Forms.Label
    Friend WithEvents LabelInv As System.Windows.Forms.Label
    Friend WithEvents LabelTotalInv As System.Windows.Forms.Label
    Friend WithEvents LabelDB As System.Windows.Forms.Label
    Friend WithEvents LabelDBName As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents CheckBoxHide As System.Windows.Forms.CheckBox

End Class
