' Stands in for what Mono's Windows Forms leaves out of data binding: its Binding forgets the
' formattingEnabled argument of its constructor, so a value that a control can't show (DBNull in a
' check box or a date picker) throws instead of leaving the control as it is; and its
' ContainerControl.Validate does nothing, so the field being edited never reaches its row when a
' tool strip button saves. EnableFormatting sets formatting again on every binding of a form and lets
' each one write its value as it changes, but for the time a binding shows a row's value (from its
' Format to its BindingComplete): then, as under .NET, a field that the form's code computes on the
' way writes nothing into the row just made current. Mono's BindingSource.AddNew also leaves the position on the
' row that was current once the list has rows, so the EndEdit that follows commits that row and the
' new one is dropped; FollowNewRows moves each binding source of a form onto the row its AddNew adds,
' as .NET does. Its Binding also follows only a data source's <name>Changed
' events, never INotifyPropertyChanged, so a control bound to My.Settings keeps showing the old value
' when code sets the setting; FollowSettings reads such bindings again when their setting changes.
Public Module MonoBindings

    Public Sub EnableFormatting(ByVal parent As Control)
        Dim writing As New List(Of Binding)
        EnableFormatting(parent, writing)
        Dim showing As Integer = 0
        For Each binding As Binding In writing
            AddHandler binding.Format, Sub()
                                           showing += 1
                                           If showing = 1 Then SetUpdateMode(writing, DataSourceUpdateMode.Never)
                                       End Sub
            AddHandler binding.BindingComplete, Sub(sender As Object, e As BindingCompleteEventArgs)
                                                    If e.BindingCompleteContext <> BindingCompleteContext.ControlUpdate Then Exit Sub
                                                    showing -= 1
                                                    If showing = 0 Then SetUpdateMode(writing, DataSourceUpdateMode.OnPropertyChanged)
                                                End Sub
        Next
    End Sub

    Private Sub EnableFormatting(ByVal parent As Control, ByVal writing As List(Of Binding))
        For Each child As Control In parent.Controls
            For Each binding As Binding In child.DataBindings
                binding.FormattingEnabled = True
                If binding.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation Then
                    binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                End If
                If binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged Then writing.Add(binding)
            Next
            EnableFormatting(child, writing)
        Next
    End Sub

    Private Sub SetUpdateMode(ByVal bindings As List(Of Binding), ByVal mode As DataSourceUpdateMode)
        For Each binding As Binding In bindings
            binding.DataSourceUpdateMode = mode
        Next
    End Sub

    ' Mono's CurrencyManager.EndCurrentEdit leaves out what .NET's does first: each binding writes the
    ' value its control shows. After a failed EndEdit Mono's row holds none of its edit any more.
    Public Sub EndEdit(ByVal source As BindingSource)
        For Each binding As Binding In source.CurrencyManager.Bindings
            binding.WriteValue()
        Next
        source.EndEdit()
    End Sub

    Public Sub FollowNewRows(ByVal components As System.ComponentModel.IContainer)
        For Each component As System.ComponentModel.IComponent In components.Components
            Dim current As BindingSource = TryCast(component, BindingSource)
            If current Is Nothing Then Continue For
            Dim adding As Boolean = False
            AddHandler current.AddingNew, Sub() adding = True
            AddHandler current.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                                If adding AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
                                                    adding = False
                                                    If current.Position <> e.NewIndex Then current.Position = e.NewIndex
                                                End If
                                            End Sub
        Next
    End Sub

    Public Sub FollowSettings(ByVal form As Form)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Sub(sender, e) ReadSetting(form, e.PropertyName)
        AddHandler My.MySettings.Default.PropertyChanged, handler
        AddHandler form.Disposed, Sub(sender, e) RemoveHandler My.MySettings.Default.PropertyChanged, handler
    End Sub

    Private Sub ReadSetting(ByVal parent As Control, ByVal name As String)
        For Each binding As Binding In parent.DataBindings
            If binding.DataSource Is My.MySettings.Default AndAlso binding.BindingMemberInfo.BindingField = name Then binding.ReadValue()
        Next
        For Each child As Control In parent.Controls
            ReadSetting(child, name)
        Next
    End Sub

End Module
