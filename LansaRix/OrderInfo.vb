''' <summary>
''' Looks up one order of a job in AppDataSet, with its customer and a live view of its item rows,
''' then derives a cached subtotal from those items; the parameterless constructor sets nothing, so
''' SubTotal needs the other one.
''' </summary>
Public Class OrderInfo

    Public ActiveJob As DataDataSet.JobsRow
    Public Customer As DataDataSet.CustomersRow
    Public Order As DataDataSet.OrdersRow
    Public OrderItems As DataView

    Public Sub New()

    End Sub

    Public Sub New(ByVal Job As DataDataSet.JobsRow, ByVal OrderID As String)

        Dim rows() As DataRow

        ActiveJob = Job

        ' Quotes are doubled to keep the filter valid; the first match wins, else Order stays
        ' Nothing and no customer is looked up.
        rows = AppDataSet.Orders.Select("JobID=" & Job.JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'")
        If rows.Length > 0 Then
            Order = rows(0)
        End If

        If Order IsNot Nothing Then
            rows = AppDataSet.Customers.Select("JobID=" & Job.JobID & " AND CustomerID='" & Order("CustomerID").ToString.Replace("'", "''") & "'")
            If rows.Length > 0 Then
                Customer = rows(0)
            End If
        End If

        OrderItems = New DataView(AppDataSet.OrderItems, "JobID=" & Job.JobID & " AND OrderID='" & OrderID.Replace("'", "''") & "'", "", DataViewRowState.CurrentRows)


    End Sub


    ''' <summary>
    ''' -1 means not yet computed.
    ''' </summary>
    Private i_SubTotal As Double = -1

    Public ReadOnly Property SubTotal() As Double
        Get
            If i_SubTotal = -1 Then
                i_SubTotal = 0
                For Each Row As DataRowView In OrderItems
                    Try
                        i_SubTotal += Convert.ToDouble(Row("Price")) * Convert.ToDouble(Row("Quantity"))
                    Catch ex As Exception
                        ' A Price or Quantity that won't convert resets the cache and returns 0,
                        ' so the next read retries; otherwise a row with price 2.5 and quantity 4
                        ' adds 10.
                        i_SubTotal = -1
                        Return 0
                    End Try
                Next
            End If
            Return i_SubTotal
        End Get
    End Property


End Class
