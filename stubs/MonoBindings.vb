' Stands in for what Mono's Windows Forms leaves out of data binding: its Binding forgets the
' formattingEnabled argument of its constructor, so a value that a control can't show (DBNull in a
' check box or a date picker) throws instead of leaving the control as it is; and its
' ContainerControl.Validate does nothing, so the field being edited never reaches its row when a
' tool strip button saves. EnableFormatting sets formatting again on every binding of a form and lets
' each one write its value as it changes.
Public Module MonoBindings

    Public Sub EnableFormatting(ByVal parent As Control)
        For Each child As Control In parent.Controls
            For Each binding As Binding In child.DataBindings
                binding.FormattingEnabled = True
                If binding.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation Then
                    binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                End If
            Next
            EnableFormatting(child)
        Next
    End Sub

End Module
