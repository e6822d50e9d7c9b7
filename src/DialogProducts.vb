<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogProducts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the non-visual components created with the form so that Dispose can release them
    ''' together; it stays Nothing when none were added, which is why Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The program's messages (WinFormStrings), as DialogCustomers reads them.
    ''' </summary>
    Dim rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", _
     System.Reflection.Assembly.GetExecutingAssembly())
    ''' <summary>
    ''' A Boolean field starts as False until it is set.
    ''' </summary>
    Dim showitems As Boolean

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class is disposed even when releasing the components
        ' throws.
        Try
            ' disposing is False when the call comes from the finalizer; other managed objects may
            ' already be finalized then, so they are only released on an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last and in every case, so the form releases its window handle and child
            ' controls once the components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
