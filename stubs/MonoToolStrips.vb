' Stands in for what Mono's ToolStripTextBox leaves out: it sizes its text box to the text it holds
' and ignores the width it is given, so an empty search box on a tool strip has no width and can't
' be seen or clicked. SizeTextBoxes gives the text box of every ToolStripTextBox on a form's tool
' strips the width .NET gives one by default as its least width.
Public Module MonoToolStrips

    Public Sub SizeTextBoxes(ByVal parent As Control)
        For Each child As Control In parent.Controls
            Dim strip As ToolStrip = TryCast(child, ToolStrip)
            If strip IsNot Nothing Then
                For Each item As ToolStripItem In strip.Items
                    If TypeOf item Is ToolStripTextBox Then CType(item, ToolStripTextBox).TextBox.MinimumSize = New Drawing.Size(100, 0)
                Next
            End If
            SizeTextBoxes(child)
        Next
    End Sub

End Module
