' Holds the offer form's shared state fields, builds its designer components in the constructor
' and releases them on Dispose.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class FormWriteOffert
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up localized strings from the WinFormStrings resources embedded in the running
    ''' assembly.
    ''' </summary>
    Private rm As System.Resources.ResourceManager = _
    New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly)
    Public OffertMemoText As String = String.Empty
    Public TotalAmount As Double = 0.0
    Dim IsCompany As String = String.Empty
    Dim Anrede As String = String.Empty
    Dim Title As String = String.Empty
    Dim NoReminder As Boolean = False
    ''' <summary>
    ''' Read once per form instance, so later changes to the PayDays setting do not reach a form
    ''' that is already open.
    ''' </summary>
    Private PayDays As Int32 = Convert.ToInt32(My.Settings.PayDays)
    Public FormWriteOffertButtonNewCustomerClicked As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form's cleanup happens even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
