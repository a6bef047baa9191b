''' <summary>
''' Identifies which provider's fiscal register is in use; the numbers are explicit, so stored
''' values keep their meaning if members are added.
''' </summary>
Friend Enum FiscalRegisterProvider

    ''' <summary>
    ''' None is zero, which is also the value of any unassigned variable of this enum type, so a
    ''' provider that was never set reads as None.
    ''' </summary>
    None = 0

    CashPOS = 1

    WizarPOS = 2

    DataPay = 3

    Omnitech = 4

    NBA = 5

End Enum

''' <summary>
''' Groups the operation names as string constants; each Const value is copied into calling code as
''' a literal at compile time, so changing one requires rebuilding its callers. Several values
''' differ only in case: Deposittape holds "Deposit" and Withdrawtape holds "Withdraw", while
''' Deposit holds "deposit" and withDraw holds "withDraw", so any case-sensitive comparison treats
''' them as separate operations. Sale, moneyBack, Deposit and withDraw sit in the Create Document
''' region.
''' </summary>
Friend Structure OperationId

#Region "system"
    ''' <summary>
    ''' Чтение доступных операций модуля
    ''' </summary>
    Public Const getInfo As String = "getInfo"
#End Region

#Region "cashier"
    ''' <summary>
    ''' Вход оператора по пин-коду
    ''' </summary>
    Public Const toLogin As String = "toLogin"
    ''' <summary>
    ''' Сброс входа оператора
    ''' </summary>
    Public Const resetPin As String = "resetPin"
    ''' <summary>
    ''' Закрытие сессии входа оператора
    ''' </summary>
    Public Const toLogout As String = "toLogout"
#End Region

#Region "shift"
    ''' <summary>
    ''' Чтение статуса смены
    ''' </summary>
    Public Const getShiftStatus As String = "getShiftStatus"
    ''' <summary>
    ''' Открытие смены
    ''' </summary>
    Public Const openShift As String = "openShift"
#End Region

#Region "document"
    ''' <summary>
    ''' Создание и печать фискального чека
    ''' </summary>
    Public Const createDocument As String = "createDocument"
    ''' <summary>
    ''' Печать X-отчета
    ''' </summary>
    Public Const getXReport As String = "getXReport"
#End Region

#Region "reports"
    ''' <summary>
    ''' Закрытие смены
    ''' </summary>
    Public Const closeShift As String = "closeShift"
    '''<summary>
    '''TERMINAL SAATİ İLE TARİH UYUŞMAZSA BU İŞLEM YAPILIYOR
    '''</summary>
    Public Const repairTime As String = "repairTime"
    '''<summary>
    '''PRİNT SON CHEQUE
    '''</summary>
    Public Const printCheque As String = "printCheque"

    '''<summary>
    '''getPeriodicZReport
    '''</summary>
    Public Const getPeriodicZReport As String = "getPeriodicZReport"

    '''<summary>
    '''kontrol şırit raporu
    '''</summary>
    Public Const getControlTape As String = "getControlTape"
    '''<summary>
    '''Printing of the balance receipt (z-tape)
    '''</summary>
    Public Const Deposittape As String = "Deposit"
    '''<summary>
    '''Printing of the balance receipt (z-tape)
    '''</summary>
    Public Const Withdrawtape As String = "Withdraw"
#End Region
#Region "Create Document"
    '''<summary>
    '''Sale
    '''</summary>

    Public Const Sale As String = "sale"
    '''<summary>
    '''moneyBack
    '''</summary>

    Public Const moneyBack As String = "moneyBack"

    '''<summary>
    '''Deposit
    '''</summary>

    Public Const Deposit As String = "deposit"

    '''<summary>
    '''withDraw
    '''</summary>

    Public Const withDraw As String = "withDraw"


#End Region
End Structure
