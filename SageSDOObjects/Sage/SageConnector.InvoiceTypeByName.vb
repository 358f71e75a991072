Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math

Namespace Sage
Partial Public Class SageConnector
    ''' <summary>
    ''' Returns the InvoiceType constant for TypeString, taken from the data-object library that
    ''' matches the connector's Version. The function has no As clause, so its result is typed
    ''' Object. Each hit comes back as a boxed enum member, and the caller has to convert it to the
    ''' InvoiceType of the same library version. A miss on either the version or the name returns
    ''' Nothing rather than raising an error.
    ''' </summary>
    Public Overloads Function GetInvoiceType(ByVal TypeString As String)
        ' The version number times ten gives the library name. For example, Version 24 uses
        ' SageDataObject240 and Version 10 uses SageDataObject100. Only the values 10 through 30
        ' have a block. Any other value skips the inner lookup and ends at Return Nothing. For
        ' such a version, TypeString is never read, so even a TypeString of Nothing returns
        ' Nothing instead of throwing.
        Select Case Version
            ' Case 10 is the lowest version with a block. A Version of 9 or less, or any value
            ' outside the listed Cases, matches no Case, and the outer Select has no Case Else, so
            ' control drops to the final Return Nothing. Version is read once, at the top, so a
            ' single call uses exactly one library or none.
            Case 10
                ' ToUpper makes the match case-insensitive, so "sdoProductInvoice" and
                ' "SDOPRODUCTINVOICE" both hit. It is called on the instance, so once a known
                ' version is selected, a TypeString of Nothing throws NullReferenceException here.
                ' ToUpper with no argument applies the current culture's casing rules. No trimming
                ' is done, so leading or trailing spaces, or an empty string, match no key.
                Select Case TypeString.ToUpper
                    ' Every version block holds the same eleven keys in the same order. Each key
                    ' maps to the like-named member of that version's InvoiceType. A key added to
                    ' one block must be added to all of them; otherwise that name returns Nothing
                    ' only under the versions that lack it. Every Case returns at once, so control
                    ' never passes on to another key or into the next version.
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject100.InvoiceType.sdoProductInvoice
                    ' Worked trace for Version 10: TypeString "sdoSopInvoice" becomes
                    ' "SDOSOPINVOICE". It does not equal the first key, equals this one, and
                    ' returns SageDataObject100.InvoiceType.sdoSopInvoice boxed as Object. The
                    ' later keys are never compared.
                    Case "SDOSOPINVOICE" : Return SageDataObject100.InvoiceType.sdoSopInvoice
                    ' A string Case tests whole-string equality, not a prefix or substring. So
                    ' "SDOSERVICEINVOICES", or "SERVICEINVOICE" without the SDO prefix, matches
                    ' nothing here and the call returns Nothing.
                    Case "SDOSERVICEINVOICE" : Return SageDataObject100.InvoiceType.sdoServiceInvoice
                    ' Credit keys exist for product and service names only. Under Version 10,
                    ' "sdoProductCredit" upper-cases to "SDOPRODUCTCREDIT" and returns
                    ' SageDataObject100.InvoiceType.sdoProductCredit on the fourth comparison.
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject100.InvoiceType.sdoProductCredit
                    ' Keys contain no separators. "sdo service credit" keeps its spaces after
                    ' upper-casing, so it equals no key and leads to Return Nothing.
                    Case "SDOSERVICECREDIT" : Return SageDataObject100.InvoiceType.sdoServiceCredit
                    ' No two keys in a block are equal, so reordering these Case lines changes no
                    ' result. Only the first equal Case runs, and at most one can be equal.
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject100.InvoiceType.sdoProductProforma
                    ' The quotation keys are spelled QUOTETION, while the enum members they return
                    ' end in Quotation. Input must use the QUOTETION spelling. A name copied from
                    ' the member, such as "SDOPRODUCTQUOTATION", matches no key and returns
                    ' Nothing. The same holds for the service quotation key and in every version
                    ' block.
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject100.InvoiceType.sdoProductQuotation
                    ' Trace: "SdoServiceProforma" under Version 10 upper-cases to
                    ' "SDOSERVICEPROFORMA" and returns
                    ' SageDataObject100.InvoiceType.sdoServiceProforma.
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject100.InvoiceType.sdoServiceProforma
                    ' Trace of the odd spelling: "sdoServiceQuotetion" upper-cases to
                    ' "SDOSERVICEQUOTETION" and returns the member sdoServiceQuotation. The string
                    ' a caller sends and the member name it gets back differ in one letter.
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject100.InvoiceType.sdoServiceQuotation
                    ' Sales-order names have only three keys: INVOICE, QUOTE and PROFORMA. The
                    ' quote key is SOPQUOTE, with no QUOTETION ending. There is no sales-order
                    ' credit key, so a name for one returns Nothing under every version.
                    Case "SDOSOPQUOTE" : Return SageDataObject100.InvoiceType.sdoSopQuote
                    ' This is the last key in the block, and the inner Select has no Case Else. A
                    ' name that fails every key leaves at End Select. Visual Basic Case blocks
                    ' never fall through, so control skips the Case 11 to Case 30 blocks and
                    ' reaches the final Return Nothing.
                    Case "SDOSOPPROFORMA" : Return SageDataObject100.InvoiceType.sdoSopProforma
                End Select
            ' Version 11 draws every member from SageDataObject110. Here "sdoProductInvoice"
            ' returns SageDataObject110.InvoiceType.sdoProductInvoice rather than the
            ' SageDataObject100 member that Version 10 gives for the same name.
            Case 11
                ' Only the block chosen by Version evaluates ToUpper, so it runs at most once per
                ' call. This file sets no Option Compare. Under the default binary comparison, the
                ' Case strings match only exact upper-case text, so upper-casing the input first
                ' is what lets mixed-case names reach a key.
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject110.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject110.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject110.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject110.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject110.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject110.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject110.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject110.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject110.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject110.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject110.InvoiceType.sdoSopProforma
                End Select
            ' Trace for Version 12: "sdoproductproforma" upper-cases to "SDOPRODUCTPROFORMA",
            ' fails the first five keys, and returns
            ' SageDataObject120.InvoiceType.sdoProductProforma.
            Case 12
                ' Under a Turkish current culture, ToUpper maps a lower-case i to a dotted capital
                ' İ. So "sdoSopInvoice" becomes "SDOSOPİNVOİCE", which equals no key in this or
                ' any other block, and the call returns Nothing.
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject120.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject120.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject120.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject120.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject120.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject120.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject120.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject120.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject120.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject120.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject120.InvoiceType.sdoSopProforma
                End Select
            ' Version 13 resolves names to SageDataObject130. For instance, "SDOSOPQUOTE" returns
            ' SageDataObject130.InvoiceType.sdoSopQuote on the tenth comparison.
            Case 13
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject130.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject130.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject130.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject130.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject130.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject130.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject130.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject130.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject130.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject130.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject130.InvoiceType.sdoSopProforma
                End Select
            ' Version 14 resolves to SageDataObject140. "SDOSERVICEINVOICE" returns
            ' SageDataObject140.InvoiceType.sdoServiceInvoice after two failed comparisons.
            Case 14
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject140.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject140.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject140.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject140.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject140.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject140.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject140.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject140.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject140.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject140.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject140.InvoiceType.sdoSopProforma
                End Select
            ' Version 15 resolves to SageDataObject150. Trace: "sdoServiceCredit" upper-cases to
            ' "SDOSERVICECREDIT", matches the fifth key, and returns
            ' SageDataObject150.InvoiceType.sdoServiceCredit.
            Case 15
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject150.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject150.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject150.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject150.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject150.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject150.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject150.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject150.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject150.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject150.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject150.InvoiceType.sdoSopProforma
                End Select
            ' Version 16 resolves to SageDataObject160. "sdoProductQuotetion" reaches the seventh
            ' key and returns SageDataObject160.InvoiceType.sdoProductQuotation.
            Case 16
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject160.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject160.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject160.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject160.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject160.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject160.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject160.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject160.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject160.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject160.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject160.InvoiceType.sdoSopProforma
                End Select
            ' Version 17 resolves to SageDataObject170. "sdoSopProforma" is the eleventh and last
            ' key, so it returns SageDataObject170.InvoiceType.sdoSopProforma only after ten
            ' failed comparisons. That is the longest path to a hit in any block.
            Case 17
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject170.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject170.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject170.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject170.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject170.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject170.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject170.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject170.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject170.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject170.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject170.InvoiceType.sdoSopProforma
                End Select
            ' Version 18 resolves to SageDataObject180. Each Return in this block names only that
            ' library, so editing a member reference here changes the result for Version 18 alone.
            Case 18
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject180.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject180.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject180.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject180.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject180.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject180.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject180.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject180.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject180.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject180.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject180.InvoiceType.sdoSopProforma
                End Select
            ' The Case label is a literal integer, and the library name in each Return is written
            ' out by hand. A copied block must have both changed together. Here the label 19 pairs
            ' with SageDataObject190 in all eleven Returns.
            Case 19
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject190.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject190.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject190.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject190.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject190.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject190.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject190.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject190.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject190.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject190.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject190.InvoiceType.sdoSopProforma
                End Select
            ' Version 20 resolves to SageDataObject200. "SDOPRODUCTINVOICE" matches on the first
            ' comparison and returns SageDataObject200.InvoiceType.sdoProductInvoice.
            Case 20
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject200.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject200.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject200.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject200.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject200.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject200.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject200.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject200.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject200.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject200.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject200.InvoiceType.sdoSopProforma
                End Select
            ' Version 21 resolves to SageDataObject210. Trace: "SdoSopQuote" upper-cases to
            ' "SDOSOPQUOTE" and returns SageDataObject210.InvoiceType.sdoSopQuote. A bare
            ' "SDOSOPQUOTETION" matches nothing in this block.
            Case 21
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject210.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject210.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject210.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject210.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject210.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject210.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject210.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject210.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject210.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject210.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject210.InvoiceType.sdoSopProforma
                End Select
            ' Version 22 resolves to SageDataObject220. Mixed case such as "SDOServiceProForma"
            ' still upper-cases to "SDOSERVICEPROFORMA" and returns
            ' SageDataObject220.InvoiceType.sdoServiceProforma.
            Case 22
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject220.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject220.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject220.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject220.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject220.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject220.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject220.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject220.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject220.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject220.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject220.InvoiceType.sdoSopProforma
                End Select
            ' Version 23 resolves to SageDataObject230. Trace: "sdoproductcredit" becomes
            ' "SDOPRODUCTCREDIT" and returns SageDataObject230.InvoiceType.sdoProductCredit.
            Case 23
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject230.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject230.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject230.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject230.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject230.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject230.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject230.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject230.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject230.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject230.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject230.InvoiceType.sdoSopProforma
                End Select
            ' Version 24 resolves to SageDataObject240. Trace: "sdoServiceInvoice" becomes
            ' "SDOSERVICEINVOICE" and returns SageDataObject240.InvoiceType.sdoServiceInvoice on
            ' the third comparison.
            Case 24
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject240.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject240.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject240.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject240.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject240.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject240.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject240.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject240.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject240.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject240.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject240.InvoiceType.sdoSopProforma
                End Select
            ' Version 25 resolves to SageDataObject250. Trace: "SDOSOPINVOICE" matches the second
            ' key and returns SageDataObject250.InvoiceType.sdoSopInvoice. "SDOSOPCREDIT" passes
            ' all eleven keys and ends at Return Nothing.
            Case 25
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject250.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject250.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject250.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject250.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject250.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject250.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject250.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject250.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject250.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject250.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject250.InvoiceType.sdoSopProforma
                End Select
            ' Version 26 resolves to SageDataObject260. Trace: "sdoServiceQuotetion" matches the
            ' ninth key and returns SageDataObject260.InvoiceType.sdoServiceQuotation.
            Case 26
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject260.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject260.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject260.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject260.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject260.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject260.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject260.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject260.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject260.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject260.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject260.InvoiceType.sdoSopProforma
                End Select
            ' Version 27 resolves to SageDataObject270. Trace: "sdoProductProforma" matches the
            ' sixth key and returns SageDataObject270.InvoiceType.sdoProductProforma.
            Case 27
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject270.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject270.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject270.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject270.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject270.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject270.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject270.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject270.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject270.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject270.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject270.InvoiceType.sdoSopProforma
                End Select
            ' Version 28 resolves to SageDataObject280. Trace: "sdoSopProforma" passes ten keys
            ' and returns SageDataObject280.InvoiceType.sdoSopProforma from the last one.
            Case 28
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject280.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject280.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject280.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject280.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject280.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject280.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject280.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject280.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject280.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject280.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject280.InvoiceType.sdoSopProforma
                End Select
            ' Version 29 resolves to SageDataObject290. Trace: "sdoProductInvoice" returns
            ' SageDataObject290.InvoiceType.sdoProductInvoice at once from the first key.
            Case 29
                Select Case TypeString.ToUpper
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject290.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject290.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject290.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject290.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject290.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject290.InvoiceType.sdoProductProforma
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject290.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject290.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject290.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject290.InvoiceType.sdoSopQuote
                    Case "SDOSOPPROFORMA" : Return SageDataObject290.InvoiceType.sdoSopProforma
                End Select
            ' Version 30 is the highest block. A newer library needs its own Case holding all
            ' eleven keys, and the SageDataObject type it names must be referenced by the project.
            ' Until such a block exists, that version returns Nothing for every name.
            Case 30
                ' This is the last inner lookup and uses SageDataObject300. As in every block,
                ' ToUpper runs before any key is compared, so a TypeString of Nothing throws here
                ' for Version 30 instead of reaching Return Nothing.
                Select Case TypeString.ToUpper
                    ' Trace for Version 30: "sdoProductInvoice" becomes "SDOPRODUCTINVOICE" and
                    ' returns SageDataObject300.InvoiceType.sdoProductInvoice from the first key.
                    Case "SDOPRODUCTINVOICE" : Return SageDataObject300.InvoiceType.sdoProductInvoice
                    Case "SDOSOPINVOICE" : Return SageDataObject300.InvoiceType.sdoSopInvoice
                    Case "SDOSERVICEINVOICE" : Return SageDataObject300.InvoiceType.sdoServiceInvoice
                    Case "SDOPRODUCTCREDIT" : Return SageDataObject300.InvoiceType.sdoProductCredit
                    Case "SDOSERVICECREDIT" : Return SageDataObject300.InvoiceType.sdoServiceCredit
                    Case "SDOPRODUCTPROFORMA" : Return SageDataObject300.InvoiceType.sdoProductProforma
                    ' Trace for Version 30: "SdoProductQuotetion" becomes "SDOPRODUCTQUOTETION"
                    ' and returns SageDataObject300.InvoiceType.sdoProductQuotation from the
                    ' seventh key.
                    Case "SDOPRODUCTQUOTETION" : Return SageDataObject300.InvoiceType.sdoProductQuotation
                    Case "SDOSERVICEPROFORMA" : Return SageDataObject300.InvoiceType.sdoServiceProforma
                    Case "SDOSERVICEQUOTETION" : Return SageDataObject300.InvoiceType.sdoServiceQuotation
                    Case "SDOSOPQUOTE" : Return SageDataObject300.InvoiceType.sdoSopQuote
                    ' This is the final key of the final block. A name that misses it under
                    ' Version 30 leaves both Select statements and falls through to Return
                    ' Nothing, the same way a miss does under every other version.
                    Case "SDOSOPPROFORMA" : Return SageDataObject300.InvoiceType.sdoSopProforma
                End Select
        End Select
        ' Reached when Version has no block, or when TypeString matches no key in that version's
        ' block. Callers should test the result for Nothing before converting it. In Visual Basic,
        ' converting Nothing to an enum yields that enum's zero value rather than an error. An
        ' unchecked miss therefore silently becomes whichever member, if any, has the value zero.
        Return Nothing
    End Function
End Class
End Namespace
