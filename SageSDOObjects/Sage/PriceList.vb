' Finds price records by writing a composite key into REFERENCE and returning the Boolean from the
' inherited Find(False); the three finders differ only in the leading letter.
Namespace Sage
Public Class PriceList
    Inherits SageSDOObjects.Sage.SdoRecordObject

    Public Sub New(SourceSageObject As Object)
        MyBase.New(SourceSageObject)
    End Sub

    Public Function FindSpecialCustomerPriceItem(CustomerRef As String, StockCode As String) As Boolean
        Dim CustRef As String = CustomerRef.ToUpper
        ' Pads the reference to eight characters, so "abc" with stock "widget" gives "SABC
        ' WIDGET"; longer references pass through untruncated.
        While CustRef.Length < 8
            CustRef &= " "
        End While
        Me("REFERENCE") = "S" & CustRef & StockCode.ToUpper
        Return Find(False)
    End Function

    Public Function FindSupplierPriceItem(SupplierRef As String, StockCode As String) As Boolean
        Dim SuppRef As String = SupplierRef.ToUpper
        While SuppRef.Length < 8
            SuppRef &= " "
        End While
        Me("REFERENCE") = "U" & SuppRef & StockCode.ToUpper
        Return Find(False)
    End Function

    Public Function FindPriceListItem(PriceListRef As String, StockCode As String) As Boolean
        Dim PLRef As String = PriceListRef.ToUpper
        While PLRef.Length < 8
            PLRef &= " "
        End While
        Me("REFERENCE") = "P" & PLRef & StockCode.ToUpper
        Return Find(False)
    End Function

End Class
End Namespace
