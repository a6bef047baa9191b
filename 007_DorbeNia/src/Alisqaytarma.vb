<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class alisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RepositoryItemSpinEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemSpinEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    ''' <summary>
    ''' LinkLabel raises LinkClicked when its link text is clicked, not a regular button Click.
    ''' </summary>
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The file the grid layout is kept in (xml\ beside the program), read in Load and written on close.
    ''' </summary>
    Private gridLayoutPath As String = "xml\alisqaytarma.xml"
    ''' <summary>
    ''' A Const is fixed at compile time and is inlined wherever it is used. Being Private, it is
    ''' visible to every partial part of alisqaytarma but to nothing outside the class.
    ''' </summary>
    Private Const InvoiceLayoutSchemaVersion As String = "purchase-return-grid-v2"
    ''' <summary>
    ''' Public flag that starts as False. Any code holding a reference to this form can read or
    ''' change it, so its value is not controlled by the form alone.
    ''' </summary>
    Public IsNewInvoice As Boolean
    ''' <summary>
    ''' Holds an InvoiceLineSummaryPresenter instance. It is Nothing until the form creates or
    ''' receives one, so members must not be called on it before that point.
    ''' </summary>
    Private _invoiceSummaryPresenter As InvoiceLineSummaryPresenter

End Class
