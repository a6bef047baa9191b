Imports System.ComponentModel
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class homeusercontrol
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents bugunfaizlabel As Label
    Friend WithEvents Lblolsumehsul As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Both services are ReadOnly and created with the control, so each homeusercontrol instance
    ''' owns exactly one of each for its whole lifetime.
    ''' </summary>
    Private ReadOnly _svc As New DashboardService()
    Private ReadOnly _currencyRateService As New CurrencyRateService()
    ''' <summary>
    ''' Left as Nothing until assigned. It is not ReadOnly, so it can be replaced with a fresh
    ''' source when earlier work needs cancelling.
    ''' </summary>
    Private _cts As CancellationTokenSource
    ''' <summary>
    ''' A Boolean field starts as False, so this reads False until code in the class sets it.
    ''' </summary>
    Private _approvedDashboardBuilt As Boolean

    ''' <summary>
    ''' These dashboard sub-views have no initializers and stay Nothing until created. Code that
    ''' reads them must check for Nothing or run after they are built.
    ''' </summary>
    Private _weeklySalesView As DashboardWeeklySalesControl
    Private _stockAlertsView As DashboardStockAlertsControl
    Private _topProductsView As DashboardProductSalesListControl
    Private _weakProductsView As DashboardProductSalesListControl
    Private _recentOperationsView As DashboardRecentOperationsControl
    Private _homeActionsView As DashboardHomeActionsControl

    ''' <summary>
    ''' Set explicitly to False, the same as the default.
    ''' </summary>
    Private _isRefreshing As Boolean = False
    ''' <summary>
    ''' Timer.Interval is in milliseconds, so three minutes corresponds to 3 × 60 × 1000 = 180000.
    ''' </summary>
    Private Const REFRESH_MINUTES As Integer = 3

    ''' <summary>
    ''' InitializeComponent creates and lays out every control field above. Until it returns, those
    ''' fields are Nothing, so any setup that touches them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False, the call comes from finalization and managed objects are
            ' skipped. components is Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Control.Dispose also disposes the child controls in the Controls collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
