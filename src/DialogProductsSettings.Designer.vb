<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogProductsSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogProductsSettings))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.TextBoxUserText = New System.Windows.Forms.TextBox
        Me.TextBoxUserTextWarehouse = New System.Windows.Forms.TextBox
        Me.TextBoxUserDate = New System.Windows.Forms.TextBox
        Me.LabelUserText = New System.Windows.Forms.Label
        Me.LabelUserTextWarehouse = New System.Windows.Forms.Label
        Me.LabelUserDate = New System.Windows.Forms.Label
        Me.GroupBoxUserText = New System.Windows.Forms.GroupBox
        Me.GroupBoxSort = New System.Windows.Forms.GroupBox
        Me.ComboBoxSort = New System.Windows.Forms.ComboBox
        Me.GroupBoxDisplayFirst = New System.Windows.Forms.GroupBox
        Me.CheckBoxDisplayAutomatic = New System.Windows.Forms.CheckBox
        Me.RadioButtonArticle = New System.Windows.Forms.RadioButton
        Me.RadioButtonSearchList = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBoxThumbnailImages = New System.Windows.Forms.GroupBox
        Me.LabelThumbnailSize = New System.Windows.Forms.Label
        Me.ComboBoxThumbnailSize = New System.Windows.Forms.ComboBox
        Me.CheckBoxShowImageColumn = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.GeneralSettings = New System.Windows.Forms.TabPage
        Me.CheckBoxAutoResizeRow = New System.Windows.Forms.CheckBox
        Me.Warehouse = New System.Windows.Forms.TabPage
        Me.GroupBoxLSReduceStock = New System.Windows.Forms.GroupBox
        Me.RadioButtonLSNothing = New System.Windows.Forms.RadioButton
        Me.RadioButtonLSClosed = New System.Windows.Forms.RadioButton
        Me.RadioButtonLSSaved = New System.Windows.Forms.RadioButton
        Me.GroupBoxIndividually = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.GroupBoxReduceStockWhen = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.CheckBoxHideWarehouse = New System.Windows.Forms.CheckBox
        Me.GroupBoxUserText.SuspendLayout()
        Me.GroupBoxSort.SuspendLayout()
        Me.GroupBoxDisplayFirst.SuspendLayout()
        Me.GroupBoxThumbnailImages.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.GeneralSettings.SuspendLayout()
        Me.Warehouse.SuspendLayout()
        Me.GroupBoxLSReduceStock.SuspendLayout()
        Me.GroupBoxIndividually.SuspendLayout()
        Me.GroupBoxReduceStockWhen.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        Me.ToolTip1.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'TextBoxUserText
        '
        Me.TextBoxUserText.AccessibleDescription = Nothing
        Me.TextBoxUserText.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserText, "TextBoxUserText")
        Me.TextBoxUserText.BackgroundImage = Nothing
        Me.TextBoxUserText.Font = Nothing
        Me.TextBoxUserText.Name = "TextBoxUserText"
        Me.ToolTip1.SetToolTip(Me.TextBoxUserText, resources.GetString("TextBoxUserText.ToolTip"))
        '
        'TextBoxUserTextWarehouse
        '
        Me.TextBoxUserTextWarehouse.AccessibleDescription = Nothing
        Me.TextBoxUserTextWarehouse.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserTextWarehouse, "TextBoxUserTextWarehouse")
        Me.TextBoxUserTextWarehouse.BackgroundImage = Nothing
        Me.TextBoxUserTextWarehouse.Font = Nothing
        Me.TextBoxUserTextWarehouse.Name = "TextBoxUserTextWarehouse"
        Me.ToolTip1.SetToolTip(Me.TextBoxUserTextWarehouse, resources.GetString("TextBoxUserTextWarehouse.ToolTip"))
        '
        'TextBoxUserDate
        '
        Me.TextBoxUserDate.AccessibleDescription = Nothing
        Me.TextBoxUserDate.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxUserDate, "TextBoxUserDate")
        Me.TextBoxUserDate.BackgroundImage = Nothing
        Me.TextBoxUserDate.Font = Nothing
        Me.TextBoxUserDate.Name = "TextBoxUserDate"
        Me.ToolTip1.SetToolTip(Me.TextBoxUserDate, resources.GetString("TextBoxUserDate.ToolTip"))
        '
        'LabelUserText
        '
        Me.LabelUserText.AccessibleDescription = Nothing
        Me.LabelUserText.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUserText, "LabelUserText")
        Me.LabelUserText.Font = Nothing
        Me.LabelUserText.Name = "LabelUserText"
        Me.ToolTip1.SetToolTip(Me.LabelUserText, resources.GetString("LabelUserText.ToolTip"))
        '
        'LabelUserTextWarehouse
        '
        Me.LabelUserTextWarehouse.AccessibleDescription = Nothing
        Me.LabelUserTextWarehouse.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUserTextWarehouse, "LabelUserTextWarehouse")
        Me.LabelUserTextWarehouse.Font = Nothing
        Me.LabelUserTextWarehouse.Name = "LabelUserTextWarehouse"
        Me.ToolTip1.SetToolTip(Me.LabelUserTextWarehouse, resources.GetString("LabelUserTextWarehouse.ToolTip"))
        '
        'LabelUserDate
        '
        Me.LabelUserDate.AccessibleDescription = Nothing
        Me.LabelUserDate.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUserDate, "LabelUserDate")
        Me.LabelUserDate.Font = Nothing
        Me.LabelUserDate.Name = "LabelUserDate"
        Me.ToolTip1.SetToolTip(Me.LabelUserDate, resources.GetString("LabelUserDate.ToolTip"))
        '
        'GroupBoxUserText
        '
        Me.GroupBoxUserText.AccessibleDescription = Nothing
        Me.GroupBoxUserText.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxUserText, "GroupBoxUserText")
        Me.GroupBoxUserText.BackgroundImage = Nothing
        Me.GroupBoxUserText.Controls.Add(Me.LabelUserText)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserText)
        Me.GroupBoxUserText.Controls.Add(Me.LabelUserDate)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserTextWarehouse)
        Me.GroupBoxUserText.Controls.Add(Me.LabelUserTextWarehouse)
        Me.GroupBoxUserText.Controls.Add(Me.TextBoxUserDate)
        Me.GroupBoxUserText.Font = Nothing
        Me.GroupBoxUserText.Name = "GroupBoxUserText"
        Me.GroupBoxUserText.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxUserText, resources.GetString("GroupBoxUserText.ToolTip"))
        '
        'GroupBoxSort
        '
        Me.GroupBoxSort.AccessibleDescription = Nothing
        Me.GroupBoxSort.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxSort, "GroupBoxSort")
        Me.GroupBoxSort.BackgroundImage = Nothing
        Me.GroupBoxSort.Controls.Add(Me.ComboBoxSort)
        Me.GroupBoxSort.Font = Nothing
        Me.GroupBoxSort.Name = "GroupBoxSort"
        Me.GroupBoxSort.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxSort, resources.GetString("GroupBoxSort.ToolTip"))
        '
        'ComboBoxSort
        '
        Me.ComboBoxSort.AccessibleDescription = Nothing
        Me.ComboBoxSort.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxSort, "ComboBoxSort")
        Me.ComboBoxSort.BackgroundImage = Nothing
        Me.ComboBoxSort.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SortProductsBy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxSort.Font = Nothing
        Me.ComboBoxSort.FormattingEnabled = True
        Me.ComboBoxSort.Items.AddRange(New Object() {resources.GetString("ComboBoxSort.Items"), resources.GetString("ComboBoxSort.Items1")})
        Me.ComboBoxSort.Name = "ComboBoxSort"
        Me.ComboBoxSort.Text = My.MySettings.Default.SortProductsBy
        Me.ToolTip1.SetToolTip(Me.ComboBoxSort, resources.GetString("ComboBoxSort.ToolTip"))
        '
        'GroupBoxDisplayFirst
        '
        Me.GroupBoxDisplayFirst.AccessibleDescription = Nothing
        Me.GroupBoxDisplayFirst.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxDisplayFirst, "GroupBoxDisplayFirst")
        Me.GroupBoxDisplayFirst.BackgroundImage = Nothing
        Me.GroupBoxDisplayFirst.Controls.Add(Me.CheckBoxDisplayAutomatic)
        Me.GroupBoxDisplayFirst.Controls.Add(Me.RadioButtonArticle)
        Me.GroupBoxDisplayFirst.Controls.Add(Me.RadioButtonSearchList)
        Me.GroupBoxDisplayFirst.Font = Nothing
        Me.GroupBoxDisplayFirst.Name = "GroupBoxDisplayFirst"
        Me.GroupBoxDisplayFirst.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxDisplayFirst, resources.GetString("GroupBoxDisplayFirst.ToolTip"))
        '
        'CheckBoxDisplayAutomatic
        '
        Me.CheckBoxDisplayAutomatic.AccessibleDescription = Nothing
        Me.CheckBoxDisplayAutomatic.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDisplayAutomatic, "CheckBoxDisplayAutomatic")
        Me.CheckBoxDisplayAutomatic.BackgroundImage = Nothing
        Me.CheckBoxDisplayAutomatic.Checked = My.MySettings.Default.DisplayProductsAutomatic
        Me.CheckBoxDisplayAutomatic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDisplayAutomatic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisplayProductsAutomatic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDisplayAutomatic.Font = Nothing
        Me.CheckBoxDisplayAutomatic.Name = "CheckBoxDisplayAutomatic"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDisplayAutomatic, resources.GetString("CheckBoxDisplayAutomatic.ToolTip"))
        Me.CheckBoxDisplayAutomatic.UseVisualStyleBackColor = True
        '
        'RadioButtonArticle
        '
        Me.RadioButtonArticle.AccessibleDescription = Nothing
        Me.RadioButtonArticle.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonArticle, "RadioButtonArticle")
        Me.RadioButtonArticle.BackgroundImage = Nothing
        Me.RadioButtonArticle.Font = Nothing
        Me.RadioButtonArticle.Name = "RadioButtonArticle"
        Me.ToolTip1.SetToolTip(Me.RadioButtonArticle, resources.GetString("RadioButtonArticle.ToolTip"))
        Me.RadioButtonArticle.UseVisualStyleBackColor = True
        '
        'RadioButtonSearchList
        '
        Me.RadioButtonSearchList.AccessibleDescription = Nothing
        Me.RadioButtonSearchList.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonSearchList, "RadioButtonSearchList")
        Me.RadioButtonSearchList.BackgroundImage = Nothing
        Me.RadioButtonSearchList.Checked = My.MySettings.Default.DisplayProductsSearchFirst
        Me.RadioButtonSearchList.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisplayProductsSearchFirst", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonSearchList.Font = Nothing
        Me.RadioButtonSearchList.Name = "RadioButtonSearchList"
        Me.RadioButtonSearchList.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonSearchList, resources.GetString("RadioButtonSearchList.ToolTip"))
        Me.RadioButtonSearchList.UseVisualStyleBackColor = True
        '
        'GroupBoxThumbnailImages
        '
        Me.GroupBoxThumbnailImages.AccessibleDescription = Nothing
        Me.GroupBoxThumbnailImages.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxThumbnailImages, "GroupBoxThumbnailImages")
        Me.GroupBoxThumbnailImages.BackgroundImage = Nothing
        Me.GroupBoxThumbnailImages.Controls.Add(Me.LabelThumbnailSize)
        Me.GroupBoxThumbnailImages.Controls.Add(Me.ComboBoxThumbnailSize)
        Me.GroupBoxThumbnailImages.Controls.Add(Me.CheckBoxShowImageColumn)
        Me.GroupBoxThumbnailImages.Font = Nothing
        Me.GroupBoxThumbnailImages.Name = "GroupBoxThumbnailImages"
        Me.GroupBoxThumbnailImages.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxThumbnailImages, resources.GetString("GroupBoxThumbnailImages.ToolTip"))
        '
        'LabelThumbnailSize
        '
        Me.LabelThumbnailSize.AccessibleDescription = Nothing
        Me.LabelThumbnailSize.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelThumbnailSize, "LabelThumbnailSize")
        Me.LabelThumbnailSize.Font = Nothing
        Me.LabelThumbnailSize.Name = "LabelThumbnailSize"
        Me.ToolTip1.SetToolTip(Me.LabelThumbnailSize, resources.GetString("LabelThumbnailSize.ToolTip"))
        '
        'ComboBoxThumbnailSize
        '
        Me.ComboBoxThumbnailSize.AccessibleDescription = Nothing
        Me.ComboBoxThumbnailSize.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxThumbnailSize, "ComboBoxThumbnailSize")
        Me.ComboBoxThumbnailSize.BackgroundImage = Nothing
        Me.ComboBoxThumbnailSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ThumbnailImageSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxThumbnailSize.Font = Nothing
        Me.ComboBoxThumbnailSize.FormattingEnabled = True
        Me.ComboBoxThumbnailSize.Items.AddRange(New Object() {resources.GetString("ComboBoxThumbnailSize.Items"), resources.GetString("ComboBoxThumbnailSize.Items1"), resources.GetString("ComboBoxThumbnailSize.Items2"), resources.GetString("ComboBoxThumbnailSize.Items3"), resources.GetString("ComboBoxThumbnailSize.Items4"), resources.GetString("ComboBoxThumbnailSize.Items5"), resources.GetString("ComboBoxThumbnailSize.Items6"), resources.GetString("ComboBoxThumbnailSize.Items7"), resources.GetString("ComboBoxThumbnailSize.Items8"), resources.GetString("ComboBoxThumbnailSize.Items9"), resources.GetString("ComboBoxThumbnailSize.Items10"), resources.GetString("ComboBoxThumbnailSize.Items11"), resources.GetString("ComboBoxThumbnailSize.Items12"), resources.GetString("ComboBoxThumbnailSize.Items13"), resources.GetString("ComboBoxThumbnailSize.Items14"), resources.GetString("ComboBoxThumbnailSize.Items15"), resources.GetString("ComboBoxThumbnailSize.Items16"), resources.GetString("ComboBoxThumbnailSize.Items17"), resources.GetString("ComboBoxThumbnailSize.Items18"), resources.GetString("ComboBoxThumbnailSize.Items19")})
        Me.ComboBoxThumbnailSize.Name = "ComboBoxThumbnailSize"
        Me.ComboBoxThumbnailSize.Text = My.MySettings.Default.ThumbnailImageSize
        Me.ToolTip1.SetToolTip(Me.ComboBoxThumbnailSize, resources.GetString("ComboBoxThumbnailSize.ToolTip"))
        '
        'CheckBoxShowImageColumn
        '
        Me.CheckBoxShowImageColumn.AccessibleDescription = Nothing
        Me.CheckBoxShowImageColumn.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxShowImageColumn, "CheckBoxShowImageColumn")
        Me.CheckBoxShowImageColumn.BackgroundImage = Nothing
        Me.CheckBoxShowImageColumn.Checked = My.MySettings.Default.ShowThumbnailImages
        Me.CheckBoxShowImageColumn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowImageColumn.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowThumbnailImages", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxShowImageColumn.Font = Nothing
        Me.CheckBoxShowImageColumn.Name = "CheckBoxShowImageColumn"
        Me.ToolTip1.SetToolTip(Me.CheckBoxShowImageColumn, resources.GetString("CheckBoxShowImageColumn.ToolTip"))
        Me.CheckBoxShowImageColumn.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.GeneralSettings)
        Me.TabControl1.Controls.Add(Me.Warehouse)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'GeneralSettings
        '
        Me.GeneralSettings.AccessibleDescription = Nothing
        Me.GeneralSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.GeneralSettings, "GeneralSettings")
        Me.GeneralSettings.BackgroundImage = Nothing
        Me.GeneralSettings.Controls.Add(Me.GroupBoxUserText)
        Me.GeneralSettings.Controls.Add(Me.CheckBoxAutoResizeRow)
        Me.GeneralSettings.Controls.Add(Me.GroupBoxThumbnailImages)
        Me.GeneralSettings.Controls.Add(Me.GroupBoxSort)
        Me.GeneralSettings.Controls.Add(Me.GroupBoxDisplayFirst)
        Me.GeneralSettings.Font = Nothing
        Me.GeneralSettings.Name = "GeneralSettings"
        Me.ToolTip1.SetToolTip(Me.GeneralSettings, resources.GetString("GeneralSettings.ToolTip"))
        Me.GeneralSettings.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoResizeRow
        '
        Me.CheckBoxAutoResizeRow.AccessibleDescription = Nothing
        Me.CheckBoxAutoResizeRow.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxAutoResizeRow, "CheckBoxAutoResizeRow")
        Me.CheckBoxAutoResizeRow.BackgroundImage = Nothing
        Me.CheckBoxAutoResizeRow.Checked = My.MySettings.Default.ProductsAutoResizeRow
        Me.CheckBoxAutoResizeRow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoResizeRow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ProductsAutoResizeRow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxAutoResizeRow.Font = Nothing
        Me.CheckBoxAutoResizeRow.Name = "CheckBoxAutoResizeRow"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoResizeRow, resources.GetString("CheckBoxAutoResizeRow.ToolTip"))
        Me.CheckBoxAutoResizeRow.UseVisualStyleBackColor = True
        '
        'Warehouse
        '
        Me.Warehouse.AccessibleDescription = Nothing
        Me.Warehouse.AccessibleName = Nothing
        resources.ApplyResources(Me.Warehouse, "Warehouse")
        Me.Warehouse.BackgroundImage = Nothing
        Me.Warehouse.Controls.Add(Me.GroupBoxLSReduceStock)
        Me.Warehouse.Controls.Add(Me.GroupBoxIndividually)
        Me.Warehouse.Controls.Add(Me.GroupBoxReduceStockWhen)
        Me.Warehouse.Controls.Add(Me.CheckBoxHideWarehouse)
        Me.Warehouse.Font = Nothing
        Me.Warehouse.Name = "Warehouse"
        Me.ToolTip1.SetToolTip(Me.Warehouse, resources.GetString("Warehouse.ToolTip"))
        Me.Warehouse.UseVisualStyleBackColor = True
        '
        'GroupBoxLSReduceStock
        '
        Me.GroupBoxLSReduceStock.AccessibleDescription = Nothing
        Me.GroupBoxLSReduceStock.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLSReduceStock, "GroupBoxLSReduceStock")
        Me.GroupBoxLSReduceStock.BackgroundImage = Nothing
        Me.GroupBoxLSReduceStock.Controls.Add(Me.RadioButtonLSNothing)
        Me.GroupBoxLSReduceStock.Controls.Add(Me.RadioButtonLSClosed)
        Me.GroupBoxLSReduceStock.Controls.Add(Me.RadioButtonLSSaved)
        Me.GroupBoxLSReduceStock.Font = Nothing
        Me.GroupBoxLSReduceStock.Name = "GroupBoxLSReduceStock"
        Me.GroupBoxLSReduceStock.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxLSReduceStock, resources.GetString("GroupBoxLSReduceStock.ToolTip"))
        '
        'RadioButtonLSNothing
        '
        Me.RadioButtonLSNothing.AccessibleDescription = Nothing
        Me.RadioButtonLSNothing.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonLSNothing, "RadioButtonLSNothing")
        Me.RadioButtonLSNothing.BackgroundImage = Nothing
        Me.RadioButtonLSNothing.Font = Nothing
        Me.RadioButtonLSNothing.Name = "RadioButtonLSNothing"
        Me.RadioButtonLSNothing.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonLSNothing, resources.GetString("RadioButtonLSNothing.ToolTip"))
        Me.RadioButtonLSNothing.UseVisualStyleBackColor = True
        '
        'RadioButtonLSClosed
        '
        Me.RadioButtonLSClosed.AccessibleDescription = Nothing
        Me.RadioButtonLSClosed.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonLSClosed, "RadioButtonLSClosed")
        Me.RadioButtonLSClosed.BackgroundImage = Nothing
        Me.RadioButtonLSClosed.Font = Nothing
        Me.RadioButtonLSClosed.Name = "RadioButtonLSClosed"
        Me.RadioButtonLSClosed.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonLSClosed, resources.GetString("RadioButtonLSClosed.ToolTip"))
        Me.RadioButtonLSClosed.UseVisualStyleBackColor = True
        '
        'RadioButtonLSSaved
        '
        Me.RadioButtonLSSaved.AccessibleDescription = Nothing
        Me.RadioButtonLSSaved.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButtonLSSaved, "RadioButtonLSSaved")
        Me.RadioButtonLSSaved.BackgroundImage = Nothing
        Me.RadioButtonLSSaved.Font = Nothing
        Me.RadioButtonLSSaved.Name = "RadioButtonLSSaved"
        Me.RadioButtonLSSaved.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonLSSaved, resources.GetString("RadioButtonLSSaved.ToolTip"))
        Me.RadioButtonLSSaved.UseVisualStyleBackColor = True
        '
        'GroupBoxIndividually
        '
        Me.GroupBoxIndividually.AccessibleDescription = Nothing
        Me.GroupBoxIndividually.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxIndividually, "GroupBoxIndividually")
        Me.GroupBoxIndividually.BackgroundImage = Nothing
        Me.GroupBoxIndividually.Controls.Add(Me.RadioButton5)
        Me.GroupBoxIndividually.Controls.Add(Me.RadioButton4)
        Me.GroupBoxIndividually.Font = Nothing
        Me.GroupBoxIndividually.Name = "GroupBoxIndividually"
        Me.GroupBoxIndividually.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxIndividually, resources.GetString("GroupBoxIndividually.ToolTip"))
        '
        'RadioButton5
        '
        Me.RadioButton5.AccessibleDescription = Nothing
        Me.RadioButton5.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.BackgroundImage = Nothing
        Me.RadioButton5.Font = Nothing
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton5, resources.GetString("RadioButton5.ToolTip"))
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AccessibleDescription = Nothing
        Me.RadioButton4.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.BackgroundImage = Nothing
        Me.RadioButton4.Font = Nothing
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton4, resources.GetString("RadioButton4.ToolTip"))
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBoxReduceStockWhen
        '
        Me.GroupBoxReduceStockWhen.AccessibleDescription = Nothing
        Me.GroupBoxReduceStockWhen.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxReduceStockWhen, "GroupBoxReduceStockWhen")
        Me.GroupBoxReduceStockWhen.BackgroundImage = Nothing
        Me.GroupBoxReduceStockWhen.Controls.Add(Me.RadioButton3)
        Me.GroupBoxReduceStockWhen.Controls.Add(Me.RadioButton2)
        Me.GroupBoxReduceStockWhen.Controls.Add(Me.RadioButton1)
        Me.GroupBoxReduceStockWhen.Font = Nothing
        Me.GroupBoxReduceStockWhen.Name = "GroupBoxReduceStockWhen"
        Me.GroupBoxReduceStockWhen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBoxReduceStockWhen, resources.GetString("GroupBoxReduceStockWhen.ToolTip"))
        '
        'RadioButton3
        '
        Me.RadioButton3.AccessibleDescription = Nothing
        Me.RadioButton3.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.BackgroundImage = Nothing
        Me.RadioButton3.Font = Nothing
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton3, resources.GetString("RadioButton3.ToolTip"))
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleDescription = Nothing
        Me.RadioButton2.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.BackgroundImage = Nothing
        Me.RadioButton2.Font = Nothing
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton2, resources.GetString("RadioButton2.ToolTip"))
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = Nothing
        Me.RadioButton1.AccessibleName = Nothing
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.BackgroundImage = Nothing
        Me.RadioButton1.Font = Nothing
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton1, resources.GetString("RadioButton1.ToolTip"))
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'CheckBoxHideWarehouse
        '
        Me.CheckBoxHideWarehouse.AccessibleDescription = Nothing
        Me.CheckBoxHideWarehouse.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxHideWarehouse, "CheckBoxHideWarehouse")
        Me.CheckBoxHideWarehouse.BackgroundImage = Nothing
        Me.CheckBoxHideWarehouse.Checked = My.MySettings.Default.HideWHforServices
        Me.CheckBoxHideWarehouse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHideWarehouse.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "HideWHforServices", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxHideWarehouse.Font = Nothing
        Me.CheckBoxHideWarehouse.Name = "CheckBoxHideWarehouse"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHideWarehouse, resources.GetString("CheckBoxHideWarehouse.ToolTip"))
        Me.CheckBoxHideWarehouse.UseVisualStyleBackColor = True
        '
        'DialogProductsSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "DialogProductsSettings"
        Me.ShowInTaskbar = False
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBoxUserText.ResumeLayout(False)
        Me.GroupBoxUserText.PerformLayout()
        Me.GroupBoxSort.ResumeLayout(False)
        Me.GroupBoxDisplayFirst.ResumeLayout(False)
        Me.GroupBoxDisplayFirst.PerformLayout()
        Me.GroupBoxThumbnailImages.ResumeLayout(False)
        Me.GroupBoxThumbnailImages.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.GeneralSettings.ResumeLayout(False)
        Me.GeneralSettings.PerformLayout()
        Me.Warehouse.ResumeLayout(False)
        Me.Warehouse.PerformLayout()
        Me.GroupBoxLSReduceStock.ResumeLayout(False)
        Me.GroupBoxLSReduceStock.PerformLayout()
        Me.GroupBoxIndividually.ResumeLayout(False)
        Me.GroupBoxIndividually.PerformLayout()
        Me.GroupBoxReduceStockWhen.ResumeLayout(False)
        Me.GroupBoxReduceStockWhen.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TextBoxUserText As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserTextWarehouse As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserDate As System.Windows.Forms.TextBox
    Friend WithEvents LabelUserText As System.Windows.Forms.Label
    Friend WithEvents LabelUserTextWarehouse As System.Windows.Forms.Label
    Friend WithEvents LabelUserDate As System.Windows.Forms.Label
    Friend WithEvents CheckBoxHideWarehouse As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxUserText As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAutoResizeRow As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSort As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSort As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxDisplayFirst As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonArticle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSearchList As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDisplayAutomatic As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBoxThumbnailImages As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxShowImageColumn As System.Windows.Forms.CheckBox
    Friend WithEvents LabelThumbnailSize As System.Windows.Forms.Label
    Friend WithEvents ComboBoxThumbnailSize As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GeneralSettings As System.Windows.Forms.TabPage
    Friend WithEvents Warehouse As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxReduceStockWhen As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxIndividually As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxLSReduceStock As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonLSNothing As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSClosed As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSSaved As System.Windows.Forms.RadioButton

End Class
