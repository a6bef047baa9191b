#Disable Warning IDE1006 ' Naming Styles

Imports System.Text.Json
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports Microsoft.Win32
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Shared and ReadOnly, so every form instance uses the same colour values and nothing can
    ''' reassign them after type initialization.
    ''' </summary>
    Private Shared ReadOnly KampaniyaRowBackColor As Color = Color.FromArgb(226, 247, 237)
    Private Shared ReadOnly KampaniyaRowForeColor As Color = Color.FromArgb(18, 91, 61)
    Private Shared ReadOnly FocusedSaleRowBackColor As Color = Color.FromArgb(37, 99, 235)
    Private Shared ReadOnly FocusedSaleRowForeColor As Color = Color.White
    ''' <summary>
    ''' Public and Shared, so every form and any other class reads and writes this one value for the
    ''' life of the application.
    ''' </summary>
    Public Shared PaymentFlowActive As Boolean = False
    Public Shared PaymentErrorShown As Boolean = False
    ''' <summary>
    ''' ReadOnly, so code that locks on it always locks the same object across all form instances.
    ''' </summary>
    Private Shared ReadOnly ReturnEmailLogLock As New Object()

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the designer components are left untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
#Enable Warning IDE1006 ' Naming Styles
