' Sets up the customer dialog form by building its designer controls, releasing its component
' container on disposal, and holding a string resource manager and two state fields.
Imports System.Resources
Imports System.Reflection
Imports MyBusiness.Classes
Imports System.ComponentModel

Partial Class DialogCustomers
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Component Designer generated code"

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

    Private rm As New System.Resources.ResourceManager("MyBusiness.WinFormStrings", _
     System.Reflection.Assembly.GetExecutingAssembly())

    Private showitems As Boolean = False
    ''' <summary>
    ''' This starts empty rather than Nothing.
    ''' </summary>
    Public CurrentCustomerName As String = ""


End Class
