Partial Class DialogProducts
    Inherits System.Windows.Forms.Form

    Private WithEvents TabPageList As System.Windows.Forms.TabPage
    Public WithEvents TaxRateComboBox As System.Windows.Forms.ComboBox
End Class
