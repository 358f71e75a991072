' Gets the invoice ledger-type value from the Sage Data Objects library that matches the
' connector's Version. Each version has its own LedgerType enum, so the method picks the right one
' with a Select Case instead of binding to a single library.
Namespace Sage
Partial Public Class SageConnector

    ''' <summary>
    ''' Declared As Object because each branch returns a member of a different library's LedgerType
    ''' enum, and those enums share no common type.
    ''' </summary>
    Public Function GetLedgerType() As Object
        ' Version n maps to library SageDataObject followed by n times ten. For example, Version
        ' 21 selects SageDataObject210.
        Select Case Version
            Case 10
                Return SageDataObject100.LedgerType.sdoLedgerInvoice
            Case 11
                Return SageDataObject110.LedgerType.sdoLedgerInvoice
            Case 12
                Return SageDataObject120.LedgerType.sdoLedgerInvoice
            Case 13
                Return SageDataObject130.LedgerType.sdoLedgerInvoice
            Case 14
                Return SageDataObject140.LedgerType.sdoLedgerInvoice
            Case 15
                Return SageDataObject150.LedgerType.sdoLedgerInvoice
            Case 16
                Return SageDataObject160.LedgerType.sdoLedgerInvoice
            Case 17
                Return SageDataObject170.LedgerType.sdoLedgerInvoice
            Case 18
                Return SageDataObject180.LedgerType.sdoLedgerInvoice
            Case 19
                Return SageDataObject190.LedgerType.sdoLedgerInvoice
            Case 20
                Return SageDataObject200.LedgerType.sdoLedgerInvoice
            Case 21
                Return SageDataObject210.LedgerType.sdoLedgerInvoice
            Case 22
                Return SageDataObject220.LedgerType.sdoLedgerInvoice
            Case 23
                Return SageDataObject230.LedgerType.sdoLedgerInvoice
            Case 24
                Return SageDataObject240.LedgerType.sdoLedgerInvoice
            Case 25
                Return SageDataObject250.LedgerType.sdoLedgerInvoice
            Case 26
                Return SageDataObject260.LedgerType.sdoLedgerInvoice
            Case 27
                Return SageDataObject270.LedgerType.sdoLedgerInvoice
            Case 28
                Return SageDataObject280.LedgerType.sdoLedgerInvoice
            Case 29
                Return SageDataObject290.LedgerType.sdoLedgerInvoice
            Case 30
                Return SageDataObject300.LedgerType.sdoLedgerInvoice
            ' Any Version outside 10 through 30 returns Nothing instead of raising an error, so
            ' callers must check for Nothing.
            Case Else
                Return Nothing
        End Select
    End Function

End Class
End Namespace
