''' <summary>
''' Wraps a DataView. Every field property reads or writes the first row of the view (Item(0)), so
''' the current RowFilter decides which row that is. With no visible rows, Item(0) throws.
''' </summary>
Public Class CustomFieldDataWrapper

    Private i_Dv As Data.DataView

    Public Sub New(ByVal DataView As Data.DataView)
        i_Dv = DataView
    End Sub

    ''' <summary>
    ''' This is the same view instance passed to the constructor, so filter or row changes made
    ''' through it are seen by every holder of that view.
    ''' </summary>
    Public ReadOnly Property DataView() As Data.DataView
        Get
            Return i_Dv
        End Get
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Deleting all of the records.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Sub DeleteAll()
        Dim i As Integer

        ' Rows are deleted from the last index down to the first. A deleted row leaves the view,
        ' so counting up would skip rows. With 3 rows the loop deletes index 2, then 1, then 0.
        ' Count is read once, when the loop starts.
        For i = Count - 1 To 0 Step -1
            i_Dv.Item(i).Row.Delete()
        Next

    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            ' CType throws InvalidCastException when the column holds DBNull. The same holds for
            ' the other Integer and String getters here, except ImportValue.
            Return CType(i_Dv.Item(0)("ID"), Integer)
        End Get
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The ID number for the specific work order
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property JobID() As Integer
        Get
            Return CType(i_Dv.Item(0)("JobID"), Integer)
        End Get
        Set(ByVal Value As Integer)
            i_Dv.Item(0)("JobID") = Value
        End Set
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The ID of the custom field.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property CustomFieldID() As Integer
        Get
            Return CType(i_Dv.Item(0)("CustomFieldID"), Integer)
        End Get
        Set(ByVal Value As Integer)
            i_Dv.Item(0)("CustomFieldID") = Value
        End Set
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The appid of the custom field. Applications: Orders: 4, 5, 6, 7, 8, 9
    ''' Items: 101,102,103,104,105,107,109 Organization: 1000 Organization Bid:
    ''' 1013. The app table is the data dictionary mask.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property AppTable() As AppTableType
        Get
            ' The stored number is cast to AppTableType without a check, so a number with no named
            ' member is still returned.
            Return CType(i_Dv.Item(0)("AppTable"), AppTableType)
        End Get
        Set(ByVal Value As AppTableType)
            i_Dv.Item(0)("AppTable") = Value
        End Set
    End Property

    Public Property CustomerID() As String
        Get
            Return CType(i_Dv.Item(0)("CustomerID"), String)
        End Get
        Set(ByVal Value As String)
            i_Dv.Item(0)("CustomerID") = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' A text field.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property OrderID() As String
        Get
            Return CType(i_Dv.Item(0)("OrderID"), String)
        End Get
        Set(ByVal Value As String)
            i_Dv.Item(0)("OrderID") = Value
        End Set
    End Property

    Public Property ProductCode() As String
        Get
            Return CType(i_Dv.Item(0)("ProductCode"), String)
        End Get
        Set(ByVal Value As String)
            i_Dv.Item(0)("ProductCode") = Value
        End Set
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The value to be imported
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property ImportValue() As String
        Get
            ' Concatenating with "" turns DBNull into an empty string, so this getter returns ""
            ' for a null value instead of throwing.
            Return "" & i_Dv.Item(0)("ImportValue")
        End Get
        Set(ByVal Value As String)
            i_Dv.Item(0)("ImportValue") = Value

        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' This will place a filter
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	2/6/2007	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property RowFilter() As String
        Get
            Return DataView.RowFilter
        End Get
        Set(ByVal Value As String)
            ' Changing the filter changes which row Item(0) refers to and what Count returns, for
            ' this wrapper and for anyone else using the same view.
            DataView.RowFilter = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Total number of entries
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	2/6/2007	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public ReadOnly Property Count() As Integer
        Get
            ' Only rows that pass the RowFilter and the view's row-state filter are counted, not
            ' every row of the table.
            Return DataView.Count
        End Get
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Creating a new record.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	2/6/2007	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function NewRow() As CustomFieldDataRowWrapper
        ' The row is added straight to the underlying table, not through the view. It shows in
        ' Count only if it passes the current RowFilter. Its fields stay DBNull or at their column
        ' defaults until they are set.
        Dim NewDr As Data.DataRow = DataView.Table.NewRow
        DataView.Table.Rows.Add(NewDr)
        Return New CustomFieldDataRowWrapper(NewDr)
    End Function

End Class

''' -----------------------------------------------------------------------------
''' <summary>
''' Manages the data of one row in the SdoworkorderCustomFields table.
''' </summary>
''' <history>
''' 	[Administrator]	10/17/2005	Created
''' </history>
''' -----------------------------------------------------------------------------
Public Class CustomFieldDataRowWrapper

    ''' <summary>
    ''' Wraps a single DataRow directly, so its properties do not depend on any view filter.
    ''' </summary>
    Private i_Dr As Data.DataRow

    Public Sub New(ByVal DataRow As Data.DataRow)
        i_Dr = DataRow
    End Sub

    Public ReadOnly Property DataRow() As Data.DataRow
        Get
            Return i_Dr
        End Get
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The ID for the row.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public ReadOnly Property ID() As Integer
        Get
            Return CType(i_Dr("ID"), Integer)
        End Get
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The ID number for the specific work order
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property JobID() As Integer
        Get
            Return CType(i_Dr("JobID"), Integer)
        End Get
        Set(ByVal Value As Integer)
            i_Dr("JobID") = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The ID of the custom field.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property CustomFieldID() As Integer
        Get
            Return CType(i_Dr("CustomFieldID"), Integer)
        End Get
        Set(ByVal Value As Integer)
            i_Dr("CustomFieldID") = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The appid of the custom field. Applications: Orders: 4, 5, 6, 7, 8, 9
    ''' Items: 101,102,103,104,105,107,109 Organization: 1000 Organization Bid:
    ''' 1013. The app table is the data dictionary mask.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property AppTable() As AppTableType
        Get
            Return CType(i_Dr("AppTable"), AppTableType)
        End Get
        Set(ByVal Value As AppTableType)
            i_Dr("AppTable") = Value
        End Set
    End Property

    Public Property CustomerID() As String
        Get
            Return CType(i_Dr("CustomerID"), String)
        End Get
        Set(ByVal Value As String)
            i_Dr("CustomerID") = Value
        End Set
    End Property


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' A text field.
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property OrderID() As String
        Get
            Return CType(i_Dr("OrderID"), String)
        End Get
        Set(ByVal Value As String)
            i_Dr("OrderID") = Value
        End Set
    End Property

    Public Property ProductCode() As String
        Get
            Return CType(i_Dr("ProductCode"), String)
        End Get
        Set(ByVal Value As String)
            i_Dr("ProductCode") = Value
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' The value to be imported
    ''' </summary>
    ''' <history>
    ''' 	[Administrator]	10/17/2005	Created
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Property ImportValue() As String
        Get
            ' Unlike the view wrapper's ImportValue, this getter throws on DBNull.
            Return CType(i_Dr("ImportValue"), String)
        End Get
        Set(ByVal Value As String)
            i_Dr("ImportValue") = Value
        End Set
    End Property

End Class
