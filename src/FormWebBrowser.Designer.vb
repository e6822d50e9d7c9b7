<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWebBrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWebBrowser))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBarBrowser = New System.Windows.Forms.ProgressBar()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBoxURL = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonStart = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonGoogle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuButtonAccountServer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonDefaultHomePage = New System.Windows.Forms.ToolStripSplitButton()
        Me.MenuSetThisPageAsHomePage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ProgressBarBrowser
        '
        Me.ProgressBarBrowser.Location = New System.Drawing.Point(709, 12)
        Me.ProgressBarBrowser.MarqueeAnimationSpeed = 20
        Me.ProgressBarBrowser.Name = "ProgressBarBrowser"
        Me.ProgressBarBrowser.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBarBrowser.Step = 150
        Me.ProgressBarBrowser.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBarBrowser.TabIndex = 6
        '
        'WebBrowser1
        '
        Me.WebBrowser1.CausesValidation = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 40)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(977, 391)
        Me.WebBrowser1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.silverbar
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ComboBoxURL, Me.ToolStripSeparator1, Me.ToolStripButtonStart, Me.ToolStripSeparator2, Me.ToolStripButtonGoogle, Me.ToolStripSeparator3, Me.MenuButtonAccountServer, Me.ToolStripSeparator5, Me.ButtonDefaultHomePage, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(977, 40)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AutoSize = False
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Padding = New System.Windows.Forms.Padding(50, 0, 0, 0)
        Me.ToolStripLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripLabel1.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripLabel1.Text = "URL:  "
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxURL
        '
        Me.ComboBoxURL.Items.AddRange(New Object() {"http://www.", "http://product-home.example/", "http://product-home-eu.example/"})
        Me.ComboBoxURL.Name = "ComboBoxURL"
        Me.ComboBoxURL.Size = New System.Drawing.Size(300, 40)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'ToolStripButtonStart
        '
        Me.ToolStripButtonStart.AutoSize = False
        Me.ToolStripButtonStart.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonStart.Image = My.Resources.Resources.FormRunHS
        Me.ToolStripButtonStart.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStart.Name = "ToolStripButtonStart"
        Me.ToolStripButtonStart.Size = New System.Drawing.Size(70, 27)
        Me.ToolStripButtonStart.ToolTipText = "Start"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'ToolStripButtonGoogle
        '
        Me.ToolStripButtonGoogle.AutoSize = False
        Me.ToolStripButtonGoogle.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripButtonGoogle.Image = My.Resources.Resources.FindHS
        Me.ToolStripButtonGoogle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGoogle.Name = "ToolStripButtonGoogle"
        Me.ToolStripButtonGoogle.Size = New System.Drawing.Size(80, 27)
        Me.ToolStripButtonGoogle.Text = " Search"
        Me.ToolStripButtonGoogle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButtonGoogle.ToolTipText = "Search Engine"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'MenuButtonAccountServer
        '
        Me.MenuButtonAccountServer.AutoSize = False
        Me.MenuButtonAccountServer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuButtonAccountServer.ForeColor = System.Drawing.Color.Navy
        Me.MenuButtonAccountServer.Image = CType(resources.GetObject("MenuButtonAccountServer.Image"), System.Drawing.Image)
        Me.MenuButtonAccountServer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MenuButtonAccountServer.Name = "MenuButtonAccountServer"
        Me.MenuButtonAccountServer.Size = New System.Drawing.Size(100, 27)
        Me.MenuButtonAccountServer.Text = "AccountServer"
        Me.MenuButtonAccountServer.ToolTipText = "AccountServer HomePage"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 40)
        '
        'ButtonDefaultHomePage
        '
        Me.ButtonDefaultHomePage.AutoSize = False
        Me.ButtonDefaultHomePage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonDefaultHomePage.DropDownButtonWidth = 20
        Me.ButtonDefaultHomePage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSetThisPageAsHomePage})
        Me.ButtonDefaultHomePage.Image = My.Resources.Resources.Home
        Me.ButtonDefaultHomePage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonDefaultHomePage.Name = "ButtonDefaultHomePage"
        Me.ButtonDefaultHomePage.Size = New System.Drawing.Size(60, 27)
        Me.ButtonDefaultHomePage.Text = "ToolStripSplitButton1"
        Me.ButtonDefaultHomePage.ToolTipText = "Go to default HomePage"
        '
        'MenuSetThisPageAsHomePage
        '
        Me.MenuSetThisPageAsHomePage.Name = "MenuSetThisPageAsHomePage"
        Me.MenuSetThisPageAsHomePage.Size = New System.Drawing.Size(276, 22)
        Me.MenuSetThisPageAsHomePage.Text = "Set current page as default HomePage"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 40)
        '
        'FormWebBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(977, 431)
        Me.Controls.Add(Me.ProgressBarBrowser)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "BrowserLoc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.BrowserLoc
        Me.Name = "FormWebBrowser"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "AccountServer EasyBrowser"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ComboBoxURL As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonStart As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonGoogle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonDefaultHomePage As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents MenuSetThisPageAsHomePage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButtonAccountServer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgressBarBrowser As System.Windows.Forms.ProgressBar
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

End Class
