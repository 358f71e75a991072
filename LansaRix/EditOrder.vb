' Declares the controls and private state of a Windows Forms window for editing an order. The
' controls are Infragistics labels, text editors, a combo editor and a tab shared-controls page,
' all declared WithEvents so handlers can attach to them through Handles clauses. The private
' fields keep order and job identifiers, a typed job row, and DataViews over order items, orders,
' customers and two custom-field tables, plus two CustomFieldDataWrapper values built around that
' data.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EditOrder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives any code in the same assembly access to these controls, not just this form.
    ''' </summary>
    Friend WithEvents Label54 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TextBox51 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label55 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TextBox52 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label57 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TextBox54 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label56 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TextBox53 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' An UltraTabSharedControlsPage holds controls that appear on every tab of its Infragistics
    ''' tab control, not on a single tab.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor7 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor6 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TxtInvoiceSopType As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' A combo editor limits the payment type to listed items, where the neighbouring text editors
    ''' accept free text.
    ''' </summary>
    Friend WithEvents DrpPaymentType As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor8 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor9 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor11 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor10 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor12 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Both identifiers are kept as strings, so any comparison with numeric keys needs an explicit
    ''' conversion.
    ''' </summary>
    Private OrderID As String
    Private JobID As String
    Private Job As DataDataSet.JobsRow
    ''' <summary>
    ''' Each DataView filters and sorts rows of an underlying DataTable without copying them, so
    ''' edits made through a view change that table.
    ''' </summary>
    Private OrderItemsDV As DataView
    Private OrdersDV As DataView
    Private CustomersDV As DataView
    Private CustomFieldsCustomersDV As DataView
    Private CustomFieldsOrdersDV As DataView
    ''' <summary>
    ''' There are two wrappers, one named for customer data and one for order data, matching the two
    ''' custom-field views above.
    ''' </summary>
    Private CustomerData As CustomFieldDataWrapper
    Private OrderData As CustomFieldDataWrapper

End Class
