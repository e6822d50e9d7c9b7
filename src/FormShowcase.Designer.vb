<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormShowcase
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
        Me.LabelSCText = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'LabelSCText
        Me.LabelSCText.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LabelSCText.AutoEllipsis = True
        Me.LabelSCText.AutoSize = True
        Me.LabelSCText.BackColor = My.MySettings.Default.SCTextBackColor
        Me.LabelSCText.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "SCTextBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelSCText.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "SCTextForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelSCText.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "SCTextFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelSCText.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LabelSCTextPosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelSCText.DataBindings.Add(New System.Windows.Forms.Binding("Padding", My.MySettings.Default, "LabelSCTextPadding", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelSCText.Font = My.MySettings.Default.SCTextFont
        Me.LabelSCText.ForeColor = My.MySettings.Default.SCTextForeColor
        Me.LabelSCText.Location = My.MySettings.Default.LabelSCTextPosition
        Me.LabelSCText.Name = "LabelSCText"
        Me.LabelSCText.Padding = My.MySettings.Default.LabelSCTextPadding
        Me.LabelSCText.Size = New System.Drawing.Size(105, 54)
        Me.LabelSCText.TabIndex = 2
        Me.LabelSCText.Text = "S t a r t"
        Me.LabelSCText.UseWaitCursor = False
        'PictureBox1
        Me.PictureBox1.BackColor = My.MySettings.Default.SCPictureBoxBackColor
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "SCPictureBoxBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(600, 500)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.UseWaitCursor = False
        'Timer1
        Me.Timer1.Interval = My.MySettings.Default.ShowcaseSpeed
        'FormShowcase
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.SCPictureBoxBackColor
        Me.ClientSize = New System.Drawing.Size(600, 500)
        Me.Controls.Add(Me.LabelSCText)
        Me.Controls.Add(Me.PictureBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "SCPictureBoxBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Name = "FormShowcase"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "BusinessManager Showcase"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSCText As System.Windows.Forms.Label
    Private WithEvents Timer1 As System.Windows.Forms.Timer
End Class
