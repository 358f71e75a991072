Imports System.IO
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Resources

Namespace Sage
Partial Public Class SageConnector

#Region "Invoice Type"

    ''' <summary>
    ''' Maps a numeric invoice kind to the InvoiceType enum of the SDO library that matches Version.
    ''' The result is typed Object and holds a member of a different enum type for each version, so
    ''' pass it only to objects from that same library.
    ''' </summary>
    Public Overloads Function GetInvoiceType(ByVal TypeValue As Integer)
        ' Only versions 10 to 30 have a branch. Any other Version, including 0, falls through to
        ' Nothing at the end.
        Select Case Version
            ' Version here is the number that the CompanyPath setter caches from GetSageVersion,
            ' so a company whose setup.dta is 6207 bytes lands in this branch. The library name is
            ' SageDataObject followed by Version times ten, so 10 selects SageDataObject100 and 27
            ' selects SageDataObject270.
            Case 10
                ' Each inner Select compares TypeValue with InvoiceSopType members and returns on
                ' the first match. No case falls through to a later one or to the final Return
                ' Nothing. If two InvoiceSopType members shared a value, the earlier case would
                ' win.
                Select Case TypeValue
                    ' Every branch below uses the same numbering: 0 to 9 and 11 map to the same
                    ' member names in each library.
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject100.InvoiceType.sdoProductInvoice
                    ' The mapping has three sales-order kinds (invoice, quote and proforma) and no
                    ' sales-order credit. The product and service kinds each have invoice, credit,
                    ' proforma and quotation members.
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject100.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject100.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject100.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject100.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject100.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject100.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject100.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject100.InvoiceType.sdoServiceQuotation
                    ' The sales-order row uses sdoSopQuote, spelled Quote, while the product and
                    ' service rows use Quotation. A new row must copy the member name exactly as
                    ' that library spells it.
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject100.InvoiceType.sdoSopQuote
                    ' TypeValue 10 has no case in any branch, so 10, negative values and anything
                    ' above 11 return Nothing.
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject100.InvoiceType.sdoSopProforma
                End Select
            ' Version 11 is detected from a 10473-byte setup.dta and selects SageDataObject110.
            ' Like every version from 8 to 13, CreateSageDirectory puts its data folder at
            ' Sage\Accounts under Program Files.
            Case 11
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject110.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject110.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject110.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject110.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject110.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject110.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject110.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject110.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject110.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject110.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject110.InvoiceType.sdoSopProforma
                End Select
            Case 12
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject120.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject120.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject120.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject120.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject120.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject120.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject120.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject120.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject120.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject120.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject120.InvoiceType.sdoSopProforma
                End Select
            ' Version 13 is the last that CreateSageDirectory places under Program Files, although
            ' its display name from GetSageVersion is already a year.
            Case 13
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject130.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject130.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject130.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject130.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject130.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject130.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject130.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject130.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject130.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject130.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject130.InvoiceType.sdoSopProforma
                End Select
            ' Version 14 (11076 bytes) is the first whose data folder is under common application
            ' data. CreateSageDirectory uses the year folder 2008 for it, which is also the
            ' display name GetSageVersion stores.
            Case 14
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject140.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject140.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject140.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject140.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject140.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject140.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject140.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject140.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject140.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject140.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject140.InvoiceType.sdoSopProforma
                End Select
            Case 15
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject150.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject150.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject150.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject150.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject150.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject150.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject150.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject150.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject150.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject150.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject150.InvoiceType.sdoSopProforma
                End Select
            ' Version 16 (11389 bytes, "2010") selects SageDataObject160. The function has no
            ' declared return type, so it returns Object, and a caller that needs a number must
            ' convert the result.
            Case 16
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject160.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject160.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject160.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject160.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject160.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject160.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject160.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject160.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject160.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject160.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject160.InvoiceType.sdoSopProforma
                End Select
            ' Version 17 comes from a 13100-byte setup.dta. It selects SageDataObject170, and
            ' CreateSageDirectory gives it the folder year 2011.
            Case 17
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject170.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject170.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject170.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject170.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject170.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject170.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject170.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject170.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject170.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject170.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject170.InvoiceType.sdoSopProforma
                End Select
            ' Version 18 (14496 bytes, "2012") selects SageDataObject180. In GetSageVersion it is
            ' the last version whose size constant still follows version order.
            Case 18
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject180.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject180.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject180.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject180.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject180.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject180.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject180.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject180.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject180.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject180.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject180.InvoiceType.sdoSopProforma
                End Select
            ' Version 19 is detected from a 22340-byte file. Its case here follows 18, but in
            ' GetSageVersion it follows version 23, so the two lists cannot be matched line for
            ' line.
            Case 19
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject190.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject190.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject190.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject190.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject190.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject190.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject190.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject190.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject190.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject190.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject190.InvoiceType.sdoSopProforma
                End Select
            ' Version 20 (22381 bytes, "2014") selects SageDataObject200 and the folder year 2014.
            ' Like 19, it sits out of version order in GetSageVersion but in order here.
            Case 20
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject200.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject200.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject200.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject200.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject200.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject200.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject200.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject200.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject200.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject200.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject200.InvoiceType.sdoSopProforma
                End Select
            ' Version 21 (20985 bytes, "2015") selects SageDataObject210. It is the highest
            ' version for which Connect skips the service check.
            Case 21
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject210.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject210.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject210.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject210.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject210.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject210.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject210.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject210.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject210.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject210.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject210.InvoiceType.sdoSopProforma
                End Select
            ' Version 22 comes from a 21426-byte setup.dta. It is the first version for which
            ' Connect looks for a running "Sage 50 Accounts Service v22" before logging on.
            Case 22
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject220.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject220.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject220.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject220.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject220.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject220.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject220.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject220.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject220.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject220.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject220.InvoiceType.sdoSopProforma
                End Select
            ' Version 23 (21481 bytes, "2017") selects SageDataObject230 and the folder year 2017.
            Case 23
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject230.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject230.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject230.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject230.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject230.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject230.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject230.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject230.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject230.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject230.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject230.InvoiceType.sdoSopProforma
                End Select
            ' Version 24 (22399 bytes, "2018") selects SageDataObject240. Its size is only 18
            ' bytes above version 20's 22381, and only the exact-match switch keeps the two apart.
            Case 24
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject240.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject240.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject240.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject240.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject240.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject240.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject240.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject240.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject240.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject240.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject240.InvoiceType.sdoSopProforma
                End Select
            Case 25
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject250.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject250.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject250.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject250.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject250.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject250.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject250.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject250.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject250.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject250.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject250.InvoiceType.sdoSopProforma
                End Select
            ' Version 26 is detected from 22836 bytes, 19 above version 25's 22817. It selects
            ' SageDataObject260 and the folder year 2020.
            Case 26
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject260.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject260.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject260.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject260.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject260.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject260.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject260.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject260.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject260.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject260.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject260.InvoiceType.sdoSopProforma
                End Select
            ' Version 27 (23618 bytes, "2021") selects SageDataObject270. Register passes 27 to
            ' SDOEngine.Register whatever Version is detected.
            Case 27
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject270.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject270.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject270.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject270.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject270.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject270.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject270.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject270.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject270.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject270.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject270.InvoiceType.sdoSopProforma
                End Select
            ' Version 28 (24654 bytes, "2022") selects SageDataObject280 and the folder year 2022.
            Case 28
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject280.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject280.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject280.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject280.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject280.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject280.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject280.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject280.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject280.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject280.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject280.InvoiceType.sdoSopProforma
                End Select
            ' Version 29 (32606 bytes, "2023") selects SageDataObject290. Connect requires the
            ' service "Sage 50 Accounts Service v29" for it.
            Case 29
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject290.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject290.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject290.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject290.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject290.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject290.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject290.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject290.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject290.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject290.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject290.InvoiceType.sdoSopProforma
                End Select
            ' Version 30 (33501 bytes, "2024") is the highest version that any switch in this
            ' class handles. A file of any other size makes GetSageVersion return 0, which gives
            ' Nothing here, no data folder and no ODBC driver.
            Case 30
                Select Case TypeValue
                    Case InvoiceSopType.Product_Invoice : Return SageDataObject300.InvoiceType.sdoProductInvoice
                    Case InvoiceSopType.Sales_Order_Invoice : Return SageDataObject300.InvoiceType.sdoSopInvoice
                    Case InvoiceSopType.Service_Invoice : Return SageDataObject300.InvoiceType.sdoServiceInvoice
                    Case InvoiceSopType.Product_Credit : Return SageDataObject300.InvoiceType.sdoProductCredit
                    Case InvoiceSopType.Service_Credit : Return SageDataObject300.InvoiceType.sdoServiceCredit
                    Case InvoiceSopType.Product_Proforma : Return SageDataObject300.InvoiceType.sdoProductProforma
                    Case InvoiceSopType.Product_Quotation : Return SageDataObject300.InvoiceType.sdoProductQuotation
                    Case InvoiceSopType.Service_Proforma : Return SageDataObject300.InvoiceType.sdoServiceProforma
                    Case InvoiceSopType.Service_Quotation : Return SageDataObject300.InvoiceType.sdoServiceQuotation
                    Case InvoiceSopType.Sales_Order_Quote : Return SageDataObject300.InvoiceType.sdoSopQuote
                    Case InvoiceSopType.Sales_Order_Proforma : Return SageDataObject300.InvoiceType.sdoSopProforma
                End Select
        End Select
        ' Reached for an unhandled Version or an unmapped TypeValue. Callers must check for
        ' Nothing before passing the result on.
        Return Nothing
    End Function
#End Region

#Region "REM Common Events"

    ''' <summary>
    ''' Releases the SDO workspace, the SDO engine and the ODBC connection, in that order. Each step
    ''' is skipped when its object is Nothing, so calling this twice, or before connecting, does no
    ''' harm.
    ''' </summary>
    Public Sub Disconnect()
        ' IsConnected is cleared before any teardown, and the method has no Try. If
        ' i_Workspace.Disconnect throws, the instance already reads as disconnected, while the
        ' engine step, the ODBC step and ConnectionClosed are all skipped.
        Me.IsConnected = False
        ' closed records whether anything was actually released, and it alone decides whether the
        ' single event at the end is raised.
        Dim closed As Boolean = False

        ' Not x Is Nothing is the same test as x IsNot Nothing.
        If Not i_Workspace Is Nothing Then
            ' Late-bound call on whatever workspace object was stored.
            i_Workspace.Disconnect()
            ' Listeners are notified once, after every step below has run.
            closed = True
            ' Clearing the field makes a repeated Disconnect skip this step, so Disconnect is not
            ' called twice on the same workspace.
            i_Workspace = Nothing
        End If

        ' The engine gets the same treatment as the workspace, but it does not set closed, so
        ' dropping only the engine raises no event.
        If Not i_SDOEngine Is Nothing Then
            ' Only the reference is dropped; nothing is called on the engine.
            i_SDOEngine = Nothing
        End If

        If Not Me.OdbcConnection Is Nothing Then
            ' Only an open connection is closed, released and announced. A connection in any other
            ' state keeps its reference and raises no event.
            If Me.OdbcConnection.State = ConnectionState.Open Then
                ' Close runs before the field is cleared, because clearing it first would leave no
                ' reference to close.
                Me.OdbcConnection.Close()
                ' With the field set to Nothing, the next FillSchema, OdbcFill, ObdcExecuteReader
                ' or ObdcExecuteScalar call reopens the connection through ConnectWithODBC with a
                ' single attempt.
                Me.OdbcConnection = Nothing
                ' Raised after the field is set to Nothing, so handlers that read OdbcConnection
                ' see Nothing.
                closed = True
            End If
        End If
        ' With a live workspace and an open ODBC connection, closed is set twice but the event
        ' fires once. With neither, or with only a closed ODBC connection, nothing is raised.
        If closed Then RaiseEvent ConnectionClosed()
    End Sub
#End Region

#Region "REM Common Functions"

    ''' <summary>
    ''' Detects the release from the byte length of setup.dta in the company folder, stores the
    ''' number and its display name, and returns the number.
    ''' </summary>
    Public Function GetSageVersion() As Integer
        ' In VB, a Nothing string compares equal to "", so a Nothing path also skips detection. If
        ' this check, the directory check or the file check fails, nothing is assigned and the
        ' last stored value is returned: 0 on a new instance.
        If Not Me.CompanyPath = "" Then
            ' Connect calls this method directly, so this check also guards that path. The
            ' CompanyPath setter calls the method only after its own Directory.Exists test.
            If System.IO.Directory.Exists(Me.CompanyPath) Then

                ' The path is built by appending "\setup.dta" to CompanyPath as given.
                If System.IO.File.Exists(Me.CompanyPath & "\setup.dta") Then

                    ' Only the file's length is read; its content is never opened.
                    Dim fileinfo As New FileInfo(Me.CompanyPath & "\setup.dta")

                    ' Only an exact byte count matches, so a file one byte off falls to Case Else.
                    ' The cases are ordered by size, not by version: 22340 (19) and 22381 (20)
                    ' come after 21481 (23). A new size must not repeat an existing constant, or
                    ' the first case wins.
                    Select Case fileinfo.Length
                        ' Versions 8 and 9 can be detected here, but GetInvoiceType has no branch
                        ' for them.
                        Case 6095 : i_Version = 8 : i_VersionName = "8"
                        ' Version 9's file is 53 bytes larger than version 8's (6148 against
                        ' 6095). The display names of 8 to 12 are the plain numbers.
                        Case 6148 : i_Version = 9 : i_VersionName = "9"
                        ' Version 10 is the lowest version that GetInvoiceType can map.
                        Case 6207 : i_Version = 10 : i_VersionName = "10"
                        Case 10473 : i_Version = 11 : i_VersionName = "11"
                        Case 10640 : i_Version = 12 : i_VersionName = "12"
                        ' From 13 on, the display name is a year rather than the number. For
                        ' example, a 10745-byte setup.dta gives i_Version 13 and i_VersionName
                        ' "2007".
                        Case 10745 : i_Version = 13 : i_VersionName = "2007"
                        ' From here on the display name equals the version plus 1994, the same
                        ' year that CreateSageDirectory uses for the folder. For example, 14 gives
                        ' 2008.
                        Case 11076 : i_Version = 14 : i_VersionName = "2008"
                        Case 11223 : i_Version = 15 : i_VersionName = "2009"
                        Case 11389 : i_Version = 16 : i_VersionName = "2010"
                        Case 13100 : i_Version = 17 : i_VersionName = "2011"
                        Case 14496 : i_Version = 18 : i_VersionName = "2012"
                        ' A 20985-byte file sets 21 and "2015". A file of 20986 bytes matches no
                        ' case and leaves the number at 0.
                        Case 20985 : i_Version = 21 : i_VersionName = "2015"
                        ' From this version on, Connect also requires the matching "Sage 50
                        ' Accounts Service" to be running.
                        Case 21426 : i_Version = 22 : i_VersionName = "2016"
                        Case 21481 : i_Version = 23 : i_VersionName = "2017"
                        ' This case and the next keep the list rising by size. A constant for a
                        ' new version belongs at its size position, not its version position.
                        Case 22340 : i_Version = 19 : i_VersionName = "2013"
                        Case 22381 : i_Version = 20 : i_VersionName = "2014"
                        Case 22399 : i_Version = 24 : i_VersionName = "2018"
                        Case 22817 : i_Version = 25 : i_VersionName = "2019"
                        Case 22836 : i_Version = 26 : i_VersionName = "2020"
                        ' Version 27 is also the number that Register passes when it registers
                        ' with the SDO engine.
                        Case 23618 : i_Version = 27 : i_VersionName = "2021"
                        Case 24654 : i_Version = 28 : i_VersionName = "2022"
                        Case 32606 : i_Version = 29 : i_VersionName = "2023"
                        ' Version 30 is the highest version detected. A newer release needs a case
                        ' here and matching cases in CreateSageDirectory, ConnectWithODBC and
                        ' GetInvoiceType.
                        Case 33501 : i_Version = 30 : i_VersionName = "2024"
                        ' Sets the number to 0 but leaves i_VersionName as it was, so read the
                        ' name only after checking for a non-zero result.
                        Case Else : i_Version = 0 ' other version, undefined...
                    End Select
                End If
            End If
        End If
        ' Returns the stored field, not a fresh local value, so a failed check does not clear an
        ' earlier result.
        Return i_Version
    End Function
#End Region

End Class
End Namespace
