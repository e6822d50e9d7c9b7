' Stands in for what Mono's Windows Forms gets wrong in its message box: typed into a box without an
' Ignore button, the letter i throws a NullReferenceException (Mono looks for the Ignore button
' where the box has none), and that ends the program. Under .NET such a letter does nothing. The
' filter keeps that character away from such a box; every other key is left to Mono.
Public Class MonoMessageBoxKeys
    Implements IMessageFilter

    Private Const WM_CHAR As Integer = &H102

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        If m.Msg <> WM_CHAR OrElse Char.ToLowerInvariant(ChrW(m.WParam.ToInt32)) <> "i"c Then Return False
        Dim target As Control = Control.FromHandle(m.HWnd)
        If target Is Nothing OrElse target.TopLevelControl Is Nothing Then Return False
        Dim box As Control = target.TopLevelControl
        Return box.GetType().Name = "MessageBoxForm" AndAlso Not box.Controls.OfType(Of Button)().Any(Function(button) button.Text = "Ignore")
    End Function

End Class
