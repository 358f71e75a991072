' Wraps one late-bound item line object and exposes its named values through a default indexer and
' a set of typed properties. The one-argument constructor gets that object by calling Items.Add on
' the posting object passed in. Every typed property goes through Field, which reads or writes
' SageObject.Fields.Item(name).Value, so SageObject must be set before any field member is used.
' Field names can be listed by walking SageObject.Fields, either as a cached array through Fields
' or as a fresh one-column DataTable.
Namespace Sage
Public Class InvoiceSopItem

    ''' <summary>
    ''' Declared As Object, so every member call on it is resolved at run time. After the
    ''' parameterless constructor it stays Nothing until a caller assigns it, and any field access
    ''' before that fails at run time.
    ''' </summary>
    Public SageObject As Object

    ''' <summary>
    ''' Cache filled by the first read of Fields and never cleared, so if SageObject is replaced
    ''' later this still holds the earlier object's names.
    ''' </summary>
    Private _Fields() As String

    ''' <summary>
    ''' Leaves SageObject unset, so the caller must assign it before reading or writing any field.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Calls Add once per construction, so building two wrappers over the same posting object calls
    ''' Items.Add twice.
    ''' </summary>
    Public Sub New(oSOPPost As Object)
        SageObject = oSOPPost.Items.Add
    End Sub

    ''' <summary>
    ''' Default property, so item("STOCK_CODE") and item.Field("STOCK_CODE") are the same call. The
    ''' getter has no handler, so an error for an unknown name reaches the caller unchanged.
    ''' </summary>
    Default Public Property Field(FieldName As String) As Object
        Get
            Return SageObject.Fields.Item(FieldName).Value
        End Get
        Set(value As Object)
            ' Only the setter replaces the run-time error with a message naming the field and the
            ' value.
            Try
                SageObject.Fields.Item(FieldName).Value = value
            Catch ex As Exception
                ' String.Format renders the value with ToString, so setting QTY_ORDER to 5 gives:
                ' Failed to set Sage field "QTY_ORDER" to the value of "5". The caught exception
                ' is not passed as InnerException, so only this message reaches the caller.
                Throw New Exception(String.Format("Failed to set Sage field ""{0}"" to the value of ""{1}""", FieldName, value))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Uses GetFieldList to cache the current list of fields available to this object
    ''' </summary>
    Public ReadOnly Property Fields As String()
        Get
            ' Lazy load: only the first read walks the field collection, and later reads reuse the
            ' array.
            If _Fields Is Nothing Then _Fields = GetFieldList()
            ' Returns the cached array itself, so a caller that writes into it changes what later
            ' reads of Fields return.
            Return _Fields
        End Get
    End Property

    ''' <summary>
    ''' Called by GetFieldListAsDataTable to obtain the list of fields available to this object
    ''' </summary>
    ''' <returns>String list of all available fields</returns>
    Public Function GetFieldList() As String()
        'This routine will allow you to grab a full list of all available fields. You could then store this information
        'in a datatable to allow for easier searching
        'Obviously you will only need to grab this information once. After that you can store the information locally.
        Dim lstFields As New List(Of String)
        ' Each fd is late-bound and its Name is read at run time. The names keep the collection's
        ' enumeration order, and an empty collection gives an empty array.
        For Each fd In SageObject.Fields
            lstFields.Add(fd.Name)
        Next
        ' Builds a new array on every call and does not touch _Fields, so GetFieldListAsDataTable
        ' always reads the object's current names.
        Return lstFields.ToArray
    End Function

    ''' <summary>
    ''' A useful function to obtain a list of all field names which can then be stored in a datatable and grabbed when needed
    ''' </summary>
    ''' <param name="TableName">The name for the new datatable</param>
    ''' <returns>Datatable containing a full list of the available field names</returns>
    Public Function GetFieldListAsDataTable(TableName As String) As DataTable
        'Grab the new field list
        Dim FieldList = GetFieldList()

        'Create a new Datatable to save to
        Dim dtSAVE As New DataTable(TableName)
        ' A column added by name alone gets the String data type, which fits the names stored in
        ' it.
        dtSAVE.Columns.Add("FieldName")

        'Loop through and add to the datatable
        For Each FieldName In FieldList
            ' NewRow only gives a row with the table's schema. The row is not part of the table
            ' until Rows.Add on the next lines.
            Dim drSAVE As DataRow = dtSAVE.NewRow
            drSAVE.Item("FieldName") = FieldName
            dtSAVE.Rows.Add(drSAVE)
        Next

        'return the completed datatable
        Return dtSAVE
    End Function


#Region "sl_iteminvoice properties"

    ''' <summary>
    ''' Each getter in this region converts the Object returned by Field to the declared type at run
    ''' time, and each setter passes its typed value back as Object. In an Int32 property a stored
    ''' 2.5 comes back as 2, because VB rounds halves to even, and a value that cannot be converted
    ''' raises InvalidCastException.
    ''' </summary>
    Public Property EXT_ORDER_REF_LINE As Int32
        Get
            Return Me.Field("EXT_ORDER_REF_LINE")
        End Get
        Set(value As Int32)
            Me.Field("EXT_ORDER_REF_LINE") = value
        End Set
    End Property

    ''' <summary>
    ''' The stored value goes through VB's Date conversion. A value that cannot be turned into a
    ''' Date fails in the getter, not in Field.
    ''' </summary>
    Public Property DUE_DATE As Date
        Get
            Return Me.Field("DUE_DATE")
        End Get
        Set(value As Date)
            Me.Field("DUE_DATE") = value
        End Set
    End Property

    Public Property EXT_ORDER_LINE_REF As Int32
        Get
            Return Me.Field("EXT_ORDER_LINE_REF")
        End Get
        Set(value As Int32)
            Me.Field("EXT_ORDER_LINE_REF") = value
        End Set
    End Property

    ''' <summary>
    ''' String properties convert whatever Field returns with VB string conversion, so a numeric
    ''' field value would come back as its text form.
    ''' </summary>
    Public Property COMMENT_1 As String
        Get
            Return Me.Field("COMMENT_1")
        End Get
        Set(value As String)
            Me.Field("COMMENT_1") = value
        End Set
    End Property

    Public Property COMMENT_2 As String
        Get
            Return Me.Field("COMMENT_2")
        End Get
        Set(value As String)
            Me.Field("COMMENT_2") = value
        End Set
    End Property

    Public Property DESCRIPTION As String
        Get
            Return Me.Field("DESCRIPTION")
        End Get
        Set(value As String)
            Me.Field("DESCRIPTION") = value
        End Set
    End Property

    Public Property TEXT As String
        Get
            Return Me.Field("TEXT")
        End Get
        Set(value As String)
            Me.Field("TEXT") = value
        End Set
    End Property

    Public Property UNIT_OF_SALE As String
        Get
            Return Me.Field("UNIT_OF_SALE")
        End Get
        Set(value As String)
            Me.Field("UNIT_OF_SALE") = value
        End Set
    End Property

    Public Property EXT_ORDER_REF As String
        Get
            Return Me.Field("EXT_ORDER_REF")
        End Get
        Set(value As String)
            Me.Field("EXT_ORDER_REF") = value
        End Set
    End Property

    Public Property JOB_REFERENCE As String
        Get
            Return Me.Field("JOB_REFERENCE")
        End Get
        Set(value As String)
            Me.Field("JOB_REFERENCE") = value
        End Set
    End Property

    Public Property NOMINAL_CODE As String
        Get
            Return Me.Field("NOMINAL_CODE")
        End Get
        Set(value As String)
            Me.Field("NOMINAL_CODE") = value
        End Set
    End Property

    Public Property SERVICE_FILE As String
        Get
            Return Me.Field("SERVICE_FILE")
        End Get
        Set(value As String)
            Me.Field("SERVICE_FILE") = value
        End Set
    End Property

    Public Property STOCK_CODE As String
        Get
            Return Me.Field("STOCK_CODE")
        End Get
        Set(value As String)
            Me.Field("STOCK_CODE") = value
        End Set
    End Property

    ''' <summary>
    ''' The Double properties keep the field value at double precision, so amounts and rates here
    ''' pass through without narrowing.
    ''' </summary>
    Public Property ADD_DISC_RATE As Double
        Get
            Return Me.Field("ADD_DISC_RATE")
        End Get
        Set(value As Double)
            Me.Field("ADD_DISC_RATE") = value
        End Set
    End Property

    Public Property BASE_FULL_NET As Double
        Get
            Return Me.Field("BASE_FULL_NET")
        End Get
        Set(value As Double)
            Me.Field("BASE_FULL_NET") = value
        End Set
    End Property

    Public Property BASE_NET As Double
        Get
            Return Me.Field("BASE_NET")
        End Get
        Set(value As Double)
            Me.Field("BASE_NET") = value
        End Set
    End Property

    Public Property BASE_TAX As Double
        Get
            Return Me.Field("BASE_TAX")
        End Get
        Set(value As Double)
            Me.Field("BASE_TAX") = value
        End Set
    End Property

    Public Property FULL_NET_AMOUNT As Double
        Get
            Return Me.Field("FULL_NET_AMOUNT")
        End Get
        Set(value As Double)
            Me.Field("FULL_NET_AMOUNT") = value
        End Set
    End Property

    Public Property DISCOUNT_AMOUNT As Double
        Get
            Return Me.Field("DISCOUNT_AMOUNT")
        End Get
        Set(value As Double)
            Me.Field("DISCOUNT_AMOUNT") = value
        End Set
    End Property

    Public Property DISCOUNT_RATE As Double
        Get
            Return Me.Field("DISCOUNT_RATE")
        End Get
        Set(value As Double)
            Me.Field("DISCOUNT_RATE") = value
        End Set
    End Property

    Public Property NET_AMOUNT As Double
        Get
            Return Me.Field("NET_AMOUNT")
        End Get
        Set(value As Double)
            Me.Field("NET_AMOUNT") = value
        End Set
    End Property

    Public Property QTY_ALLOCATED As Double
        Get
            Return Me.Field("QTY_ALLOCATED")
        End Get
        Set(value As Double)
            Me.Field("QTY_ALLOCATED") = value
        End Set
    End Property

    Public Property QTY_DELIVERED As Double
        Get
            Return Me.Field("QTY_DELIVERED")
        End Get
        Set(value As Double)
            Me.Field("QTY_DELIVERED") = value
        End Set
    End Property

    Public Property QTY_DESPATCH As Double
        Get
            Return Me.Field("QTY_DESPATCH")
        End Get
        Set(value As Double)
            Me.Field("QTY_DESPATCH") = value
        End Set
    End Property

    Public Property QTY_INTRASTAT_CONFIRMED As Double
        Get
            Return Me.Field("QTY_INTRASTAT_CONFIRMED")
        End Get
        Set(value As Double)
            Me.Field("QTY_INTRASTAT_CONFIRMED") = value
        End Set
    End Property

    Public Property QTY_ORDER As Double
        Get
            Return Me.Field("QTY_ORDER")
        End Get
        Set(value As Double)
            Me.Field("QTY_ORDER") = value
        End Set
    End Property

    Public Property UNIT_PRICE As Double
        Get
            Return Me.Field("UNIT_PRICE")
        End Get
        Set(value As Double)
            Me.Field("UNIT_PRICE") = value
        End Set
    End Property

    Public Property TAX_AMOUNT As Double
        Get
            Return Me.Field("TAX_AMOUNT")
        End Get
        Set(value As Double)
            Me.Field("TAX_AMOUNT") = value
        End Set
    End Property

    Public Property TAX_RATE As Double
        Get
            Return Me.Field("TAX_RATE")
        End Get
        Set(value As Double)
            Me.Field("TAX_RATE") = value
        End Set
    End Property

    ''' <summary>
    ''' Single carries about seven significant digits, so an integer above 16777216 can change:
    ''' 16777217 reads back as 16777216.
    ''' </summary>
    Public Property DEPT_NUMBER As Single
        Get
            Return Me.Field("DEPT_NUMBER")
        End Get
        Set(value As Single)
            Me.Field("DEPT_NUMBER") = value
        End Set
    End Property

    Public Property ITEM_NUMBER As Single
        Get
            Return Me.Field("ITEM_NUMBER")
        End Get
        Set(value As Single)
            Me.Field("ITEM_NUMBER") = value
        End Set
    End Property

    ''' <summary>
    ''' Declared Single like the other two number fields here, so the same precision limit applies
    ''' to codes written through it.
    ''' </summary>
    Public Property TAX_CODE As Single
        Get
            Return Me.Field("TAX_CODE")
        End Get
        Set(value As Single)
            Me.Field("TAX_CODE") = value
        End Set
    End Property

    ''' <summary>
    ''' Int32 conversion raises OverflowException for a stored value outside about plus or minus 2.1
    ''' billion.
    ''' </summary>
    Public Property INVOICE_NUMBER As Int32
        Get
            Return Me.Field("INVOICE_NUMBER")
        End Get
        Set(value As Int32)
            Me.Field("INVOICE_NUMBER") = value
        End Set
    End Property

    Public Property NEXT_ITEM As Int32
        Get
            Return Me.Field("NEXT_ITEM")
        End Get
        Set(value As Int32)
            Me.Field("NEXT_ITEM") = value
        End Set
    End Property

    ''' <summary>
    ''' Like every property here, this reads and writes the field named in the string, so renaming
    ''' the property does not change the field it reaches.
    ''' </summary>
    Public Property OFFSET As Int32
        Get
            Return Me.Field("OFFSET")
        End Get
        Set(value As Int32)
            Me.Field("OFFSET") = value
        End Set
    End Property

    Public Property PREV_ITEM As Int32
        Get
            Return Me.Field("PREV_ITEM")
        End Get
        Set(value As Int32)
            Me.Field("PREV_ITEM") = value
        End Set
    End Property

    Public Property SERVICE_FILE_SIZE As Int32
        Get
            Return Me.Field("SERVICE_FILE_SIZE")
        End Get
        Set(value As Int32)
            Me.Field("SERVICE_FILE_SIZE") = value
        End Set
    End Property

    Public Property SERVICE_ITEM_LINES As Int32
        Get
            Return Me.Field("SERVICE_ITEM_LINES")
        End Get
        Set(value As Int32)
            Me.Field("SERVICE_ITEM_LINES") = value
        End Set
    End Property

    ''' <summary>
    ''' Second Date field. It converts the same way as DUE_DATE and does not depend on it.
    ''' </summary>
    Public Property DELIVERY_DATE As Date
        Get
            Return Me.Field("DELIVERY_DATE")
        End Get
        Set(value As Date)
            Me.Field("DELIVERY_DATE") = value
        End Set
    End Property

    ''' <summary>
    ''' Byte covers 0 to 255. A stored 256 raises OverflowException when read, while the setter can
    ''' only pass values in that range.
    ''' </summary>
    Public Property SERVICE_FLAG As Byte
        Get
            Return Me.Field("SERVICE_FLAG")
        End Get
        Set(value As Byte)
            Me.Field("SERVICE_FLAG") = value
        End Set
    End Property

    Public Property TAX_FLAG As Byte
        Get
            Return Me.Field("TAX_FLAG")
        End Get
        Set(value As Byte)
            Me.Field("TAX_FLAG") = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as a Byte, not a Boolean, so callers compare it with a number, and any value in
    ''' range is passed through as it is.
    ''' </summary>
    Public Property IS_NEGATIVE_LINE As Byte
        Get
            Return Me.Field("IS_NEGATIVE_LINE")
        End Get
        Set(value As Byte)
            Me.Field("IS_NEGATIVE_LINE") = value
        End Set
    End Property

#End Region

End Class
End Namespace
