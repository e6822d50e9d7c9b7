' Stands in for the Windows shell where Mono's Process.Start leaves it out: Mono hands no web or
' mailto: address to the desktop's opener (its shell start fails with "Cannot find the specified
' file"). Process.Start of one file name, as the program's code calls it unqualified, gives such an
' address to xdg-open when the shell can't start it. All else is System.Diagnostics.Process's own.
Public Class Process
    Inherits System.Diagnostics.Process

    Public Shared Overloads Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Try
            Return System.Diagnostics.Process.Start(fileName)
        Catch ex As System.ComponentModel.Win32Exception When fileName.StartsWith("mailto:") OrElse fileName.StartsWith("www.") OrElse fileName.Contains("://")
            Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
        End Try
    End Function

End Class
