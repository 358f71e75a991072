' Wraps a late-bound sales document object so its header can be read and written as typed
' properties and its lines added through InvoiceSopItem. Every typed property calls the default
' Field property, which reads or writes SageObject.Header(name).Value, so all header traffic and
' its conversions pass through that one indexer. Field names are found at run time by enumerating
' Header.Fields, either fresh through GetFieldList or once and cached through Fields. Header
' values are written onto the underlying object as each property is set, and Update then calls the
' underlying object's own Update and returns its result as Boolean.
Namespace Sage
    Public Class SOPINVPost
        ''' <summary>
        ''' Every member delegates to this object through late binding, so a missing member or wrong
        ''' argument only fails at run time. It is public and reassignable, but Fields keeps the
        ''' names read from whichever object was held on its first access.
        ''' </summary>
        Public SageObject As Object
        ''' <summary>
        ''' Starts as ObjectType.SOP and is only read and written through Type; nothing in this
        ''' class passes it to SageObject.
        ''' </summary>
        Private i_Type As ObjectType = ObjectType.SOP

        ''' <summary>
        ''' Stores the reference as given, without checks; a Nothing argument is only noticed when
        ''' the first late-bound call on SageObject raises NullReferenceException.
        ''' </summary>
        Public Sub New(SourceSageObject As Object)
            SageObject = SourceSageObject
        End Sub

        ''' <summary>
        ''' Each call constructs a new InvoiceSopItem from the same SageObject that backs this
        ''' header, not from Items, so every item returned shares one underlying object with the
        ''' header.
        ''' </summary>
        Public Function AddItem() As InvoiceSopItem
            Return New InvoiceSopItem(SageObject)
        End Function

        ''' <summary>
        ''' Declared without a return type, so the result is Object and is passed back exactly as
        ''' the underlying object returns it, with no conversion.
        ''' </summary>
        Public Function GetNextNumber()
            Return SageObject.GetNextNumber
        End Function

        ''' <summary>
        ''' Items and Link hand out the underlying object's members directly, so errors raised
        ''' through them arrive unwrapped, unlike writes made through Field.
        ''' </summary>
        Public Function Items()
            Return SageObject.Items
        End Function

        Public Function Link()
            Return SageObject.Link
        End Function

#Region "Base Class Setup"

        ''' <summary>
        ''' A plain stored value; setting it changes no field and makes no call on SageObject.
        ''' </summary>
        Public Property Type As ObjectType
            Set(value As ObjectType)
                i_Type = value
            End Set
            Get
                Return i_Type
            End Get
        End Property

        ''' <summary>
        ''' As the default property, obj("NAME") and obj.Field("NAME") are the same call, and each
        ''' typed property below is this indexer with a fixed name, so those name strings must be
        ''' names the header accepts.
        ''' </summary>
        Default Public Property Field(ByVal FieldName As String) As Object
            Get
                ' Reads are not wrapped: an unknown name or a failing lookup propagates whatever
                ' exception the header raises, while a failing write is rethrown below as a plain
                ' Exception.
                Return SageObject.Header(FieldName).Value
            End Get
            Set(value As Object)
                ' Any failure while assigning is replaced by a new Exception naming the field and
                ' value; setting INVOICE_NUMBER to 12 gives: Failed to set Sage field
                ' "INVOICE_NUMBER" to the value of "12". A Nothing value appears as empty quotes.
                Try
                    SageObject.Header(FieldName).Value = value
                Catch ex As Exception
                    Throw New Exception(
                        $"Failed to set Sage field ""{FieldName}"" to the value of ""{value}""")
                End Try

            End Set
        End Property

        ''' <summary>
        ''' Cache for Fields; Nothing until Fields is first read, and never cleared afterwards.
        ''' </summary>
        Private _Fields As String()

        Public ReadOnly Property Fields As String()
            Get
                ' Computed on first access only; a header with no fields yields an empty array
                ' rather than Nothing, so that case is not recomputed either.
                If _Fields Is Nothing Then _Fields = GetFieldList()
                Return _Fields
            End Get
        End Property

        ''' <summary>
        ''' Enumerates Header.Fields on every call, keeping the order the collection yields and any
        ''' duplicate names it contains, and does not touch the _Fields cache.
        ''' </summary>
        Public Function GetFieldList() As String()
            Dim fieldList As New List(Of String)
            ' Each element is late-bound, so Name is resolved at run time on whatever the
            ' collection yields.
            For Each f In SageObject.Header.Fields
                fieldList.Add(f.Name)
            Next
            Return fieldList.ToArray
        End Function

        ''' <summary>
        ''' Builds a fresh one-column table from GetFieldList rather than the cached Fields; the
        ''' FieldName column gets DataColumn's default String type and each field name becomes one
        ''' row, so a header with no fields returns the column with zero rows.
        ''' </summary>
        Public Function GetFieldListAsDataTable(ByVal TableName As String) As DataTable
            Dim fields = GetFieldList()
            Dim dataTable As New DataTable(TableName)
            dataTable.Columns.Add("FieldName")
            For Each f In fields
                ' NewRow only creates a row matching the schema; Rows.Add is what attaches it, so
                ' without that call the table would come back empty.
                Dim row = dataTable.NewRow
                row("FieldName") = f
                dataTable.Rows.Add(row)
            Next
            Return dataTable
        End Function

#End Region


        ''' <summary>
        ''' Date getters convert the Object from Field implicitly: a Nothing value becomes the
        ''' default DateTime, and a value that cannot convert raises InvalidCastException when read.
        ''' </summary>
        Public Property INVOICE_DATE() As System.DateTime
            Get
                Return Me.Field("INVOICE_DATE")
            End Get
            Set(ByVal Value As System.DateTime)
                Me.Field("INVOICE_DATE") = Value
            End Set
        End Property


        ''' <summary>
        ''' Byte getters narrow the returned Object, so a stored value outside 0 to 255, such as
        ''' 300, raises OverflowException on read; the typed setter only ever supplies values
        ''' already in that range.
        ''' </summary>
        Public Property INVOICE_TYPE_CODE() As System.Byte
            Get
                Return Me.Field("INVOICE_TYPE_CODE")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("INVOICE_TYPE_CODE") = Value
            End Set
        End Property


        ''' <summary>
        ''' POSTED_CODE is read and written only as a field value; setting it here does not call
        ''' Update or any other method on SageObject.
        ''' </summary>
        Public Property POSTED_CODE() As System.Byte
            Get
                Return Me.Field("POSTED_CODE")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("POSTED_CODE") = Value
            End Set
        End Property


        ''' <summary>
        ''' Same conversion as INVOICE_DATE; the typed setter boxes the DateTime and the header
        ''' receives it as Object through Field.
        ''' </summary>
        Public Property DESPATCH_DATE() As System.DateTime
            Get
                Return Me.Field("DESPATCH_DATE")
            End Get
            Set(ByVal Value As System.DateTime)
                Me.Field("DESPATCH_DATE") = Value
            End Set
        End Property


        Public Property INTRASTAT_STATUS() As System.Byte
            Get
                Return Me.Field("INTRASTAT_STATUS")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("INTRASTAT_STATUS") = Value
            End Set
        End Property


        Public Property ORDER_DATE() As System.DateTime
            Get
                Return Me.Field("ORDER_DATE")
            End Get
            Set(ByVal Value As System.DateTime)
                Me.Field("ORDER_DATE") = Value
            End Set
        End Property


        Public Property ORDER_TYPE() As System.Byte
            Get
                Return Me.Field("ORDER_TYPE")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("ORDER_TYPE") = Value
            End Set
        End Property


        Public Property QUOTE_EXPIRY() As System.DateTime
            Get
                Return Me.Field("QUOTE_EXPIRY")
            End Get
            Set(ByVal Value As System.DateTime)
                Me.Field("QUOTE_EXPIRY") = Value
            End Set
        End Property

        ''' <summary>
        ''' Field writes go straight onto SageObject.Header as each property is set, so the
        ''' underlying Update acts on values already assigned; its result is converted to Boolean,
        ''' where a numeric zero gives False and any other number True.
        ''' </summary>
        Public Function Update() As Boolean
            Return SageObject.Update
        End Function


        ''' <summary>
        ''' String getters convert implicitly: Nothing stays Nothing rather than becoming an empty
        ''' string, and a numeric value comes back as its string form, such as 12 giving "12".
        ''' </summary>
        Public Property ACCOUNT_REF() As System.String
            Get
                Return Me.Field("ACCOUNT_REF")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ACCOUNT_REF") = Value
            End Set
        End Property


        Public Property ADDRESS_1() As System.String
            Get
                Return Me.Field("ADDRESS_1")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ADDRESS_1") = Value
            End Set
        End Property


        Public Property ADDRESS_2() As System.String
            Get
                Return Me.Field("ADDRESS_2")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ADDRESS_2") = Value
            End Set
        End Property


        Public Property ADDRESS_3() As System.String
            Get
                Return Me.Field("ADDRESS_3")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ADDRESS_3") = Value
            End Set
        End Property


        Public Property ADDRESS_4() As System.String
            Get
                Return Me.Field("ADDRESS_4")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ADDRESS_4") = Value
            End Set
        End Property


        Public Property ADDRESS_5() As System.String
            Get
                Return Me.Field("ADDRESS_5")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ADDRESS_5") = Value
            End Set
        End Property


        ''' <summary>
        ''' Codes such as BANK_CODE and CARR_NOM_CODE are passed through as strings without padding
        ''' or case change, unlike the keys PriceList builds.
        ''' </summary>
        Public Property BANK_CODE() As System.String
            Get
                Return Me.Field("BANK_CODE")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("BANK_CODE") = Value
            End Set
        End Property


        Public Property CARR_NOM_CODE() As System.String
            Get
                Return Me.Field("CARR_NOM_CODE")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("CARR_NOM_CODE") = Value
            End Set
        End Property


        Public Property CONSIGNMENT_REF() As System.String
            Get
                Return Me.Field("CONSIGNMENT_REF")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("CONSIGNMENT_REF") = Value
            End Set
        End Property


        Public Property CONTACT_NAME() As System.String
            Get
                Return Me.Field("CONTACT_NAME")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("CONTACT_NAME") = Value
            End Set
        End Property


        Public Property CUST_ORDER_NUMBER() As System.String
            Get
                Return Me.Field("CUST_ORDER_NUMBER")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("CUST_ORDER_NUMBER") = Value
            End Set
        End Property


        Public Property SUPP_ORDER_NUMBER() As System.String
            Get
                Return Me.Field("SUPP_ORDER_NUMBER")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("SUPP_ORDER_NUMBER") = Value
            End Set
        End Property


        Public Property CUST_TEL_NUMBER() As System.String
            Get
                Return Me.Field("CUST_TEL_NUMBER")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("CUST_TEL_NUMBER") = Value
            End Set
        End Property


        ''' <summary>
        ''' Delivery address lines follow the same pattern as ADDRESS_1 to ADDRESS_5 but read and
        ''' write separate header field names.
        ''' </summary>
        Public Property DEL_ADDRESS_1() As System.String
            Get
                Return Me.Field("DEL_ADDRESS_1")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("DEL_ADDRESS_1") = Value
            End Set
        End Property


        Public Property DEL_ADDRESS_2() As System.String
            Get
                Return Me.Field("DEL_ADDRESS_2")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("DEL_ADDRESS_2") = Value
            End Set
        End Property


        Public Property DEL_ADDRESS_3() As System.String
            Get
                Return Me.Field("DEL_ADDRESS_3")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("DEL_ADDRESS_3") = Value
            End Set
        End Property


        Public Property DEL_ADDRESS_4() As System.String
            Get
                Return Me.Field("DEL_ADDRESS_4")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("DEL_ADDRESS_4") = Value
            End Set
        End Property


        Public Property DEL_ADDRESS_5() As System.String
            Get
                Return Me.Field("DEL_ADDRESS_5")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("DEL_ADDRESS_5") = Value
            End Set
        End Property


        Public Property DELIVERY_NAME() As System.String
            Get
                Return Me.Field("DELIVERY_NAME")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("DELIVERY_NAME") = Value
            End Set
        End Property


        Public Property GLOBAL_DETAILS() As System.String
            Get
                Return Me.Field("GLOBAL_DETAILS")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("GLOBAL_DETAILS") = Value
            End Set
        End Property


        Public Property GLOBAL_NOM_CODE() As System.String
            Get
                Return Me.Field("GLOBAL_NOM_CODE")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("GLOBAL_NOM_CODE") = Value
            End Set
        End Property


        Public Property NAME() As System.String
            Get
                Return Me.Field("NAME")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("NAME") = Value
            End Set
        End Property


        Public Property NOTES_1() As System.String
            Get
                Return Me.Field("NOTES_1")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("NOTES_1") = Value
            End Set
        End Property


        Public Property NOTES_2() As System.String
            Get
                Return Me.Field("NOTES_2")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("NOTES_2") = Value
            End Set
        End Property


        Public Property NOTES_3() As System.String
            Get
                Return Me.Field("NOTES_3")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("NOTES_3") = Value
            End Set
        End Property


        ''' <summary>
        ''' Typed as String, unlike INVOICE_NUMBER, so a numeric value held here comes back as text
        ''' rather than a number.
        ''' </summary>
        Public Property ORDER_NUMBER() As System.String
            Get
                Return Me.Field("ORDER_NUMBER")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("ORDER_NUMBER") = Value
            End Set
        End Property


        Public Property PAYMENT_REF() As System.String
            Get
                Return Me.Field("PAYMENT_REF")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("PAYMENT_REF") = Value
            End Set
        End Property


        Public Property TAKEN_BY() As System.String
            Get
                Return Me.Field("TAKEN_BY")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("TAKEN_BY") = Value
            End Set
        End Property


        ''' <summary>
        ''' Double getters widen any numeric Object without loss, and a Nothing value reads as 0
        ''' rather than raising.
        ''' </summary>
        Public Property AMOUNT_PREPAID() As System.Double
            Get
                Return Me.Field("AMOUNT_PREPAID")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("AMOUNT_PREPAID") = Value
            End Set
        End Property


        Public Property BASE_TOT_NET() As System.Double
            Get
                Return Me.Field("BASE_TOT_NET")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("BASE_TOT_NET") = Value
            End Set
        End Property


        Public Property BASE_TOT_TAX() As System.Double
            Get
                Return Me.Field("BASE_TOT_TAX")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("BASE_TOT_TAX") = Value
            End Set
        End Property


        Public Property BASE_CARR_NET() As System.Double
            Get
                Return Me.Field("BASE_CARR_NET")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("BASE_CARR_NET") = Value
            End Set
        End Property


        Public Property BASE_CARR_TAX() As System.Double
            Get
                Return Me.Field("BASE_CARR_TAX")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("BASE_CARR_TAX") = Value
            End Set
        End Property


        Public Property BASE_SETT_DISC_RATE() As System.Double
            Get
                Return Me.Field("BASE_SETT_DISC_RATE")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("BASE_SETT_DISC_RATE") = Value
            End Set
        End Property


        Public Property BASE_AMOUNT_PAID() As System.Double
            Get
                Return Me.Field("BASE_AMOUNT_PAID")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("BASE_AMOUNT_PAID") = Value
            End Set
        End Property


        ''' <summary>
        ''' A Double like the other amounts; values are stored as given, with no rounding to
        ''' currency places in this class.
        ''' </summary>
        Public Property NETVALUE_DISCOUNT() As System.Double
            Get
                Return Me.Field("NETVALUE_DISCOUNT")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("NETVALUE_DISCOUNT") = Value
            End Set
        End Property


        Public Property CARR_NET() As System.Double
            Get
                Return Me.Field("CARR_NET")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("CARR_NET") = Value
            End Set
        End Property


        Public Property CARR_TAX() As System.Double
            Get
                Return Me.Field("CARR_TAX")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("CARR_TAX") = Value
            End Set
        End Property


        Public Property CUST_DISC_RATE() As System.Double
            Get
                Return Me.Field("CUST_DISC_RATE")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("CUST_DISC_RATE") = Value
            End Set
        End Property


        Public Property EURO_GROSS() As System.Double
            Get
                Return Me.Field("EURO_GROSS")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("EURO_GROSS") = Value
            End Set
        End Property


        ''' <summary>
        ''' No code in this class combines rates with amounts; FOREIGN_RATE, EURO_RATE and the gross
        ''' and net fields are each read and written on their own.
        ''' </summary>
        Public Property FOREIGN_RATE() As System.Double
            Get
                Return Me.Field("FOREIGN_RATE")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("FOREIGN_RATE") = Value
            End Set
        End Property


        ''' <summary>
        ''' ITEMS_NET and ITEMS_TAX are set directly; no code in this class sums item values into
        ''' them, so adding items through AddItem does not change these fields here.
        ''' </summary>
        Public Property ITEMS_NET() As System.Double
            Get
                Return Me.Field("ITEMS_NET")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("ITEMS_NET") = Value
            End Set
        End Property


        Public Property ITEMS_TAX() As System.Double
            Get
                Return Me.Field("ITEMS_TAX")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("ITEMS_TAX") = Value
            End Set
        End Property


        Public Property FOREIGN_GROSS() As System.Double
            Get
                Return Me.Field("FOREIGN_GROSS")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("FOREIGN_GROSS") = Value
            End Set
        End Property


        Public Property EURO_RATE() As System.Double
            Get
                Return Me.Field("EURO_RATE")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("EURO_RATE") = Value
            End Set
        End Property


        Public Property SETTLEMENT_DISC_RATE() As System.Double
            Get
                Return Me.Field("SETTLEMENT_DISC_RATE")
            End Get
            Set(ByVal Value As System.Double)
                Me.Field("SETTLEMENT_DISC_RATE") = Value
            End Set
        End Property


        ''' <summary>
        ''' Single getters narrow to about seven significant digits, so a Double of 123456789 reads
        ''' back as 123456792; small codes and counts are unaffected.
        ''' </summary>
        Public Property CARR_DEPT_NUMBER() As System.Single
            Get
                Return Me.Field("CARR_DEPT_NUMBER")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("CARR_DEPT_NUMBER") = Value
            End Set
        End Property


        ''' <summary>
        ''' Tax and department codes are typed Single here, so a whole-number code round-trips
        ''' exactly while a fractional one is kept as a float.
        ''' </summary>
        Public Property CARR_TAX_CODE() As System.Single
            Get
                Return Me.Field("CARR_TAX_CODE")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("CARR_TAX_CODE") = Value
            End Set
        End Property


        Public Property COURIER() As System.Single
            Get
                Return Me.Field("COURIER")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("COURIER") = Value
            End Set
        End Property


        Public Property DEF_TAX_CODE() As System.Single
            Get
                Return Me.Field("DEF_TAX_CODE")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("DEF_TAX_CODE") = Value
            End Set
        End Property


        ''' <summary>
        ''' DELETED_FLAG is exposed as Single; whole numbers up to 16777216 convert exactly, so
        ''' comparing it against integer flag values is exact within that range.
        ''' </summary>
        Public Property DELETED_FLAG() As System.Single
            Get
                Return Me.Field("DELETED_FLAG")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("DELETED_FLAG") = Value
            End Set
        End Property


        Public Property GLOBAL_DEPT_NUMBER() As System.Single
            Get
                Return Me.Field("GLOBAL_DEPT_NUMBER")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("GLOBAL_DEPT_NUMBER") = Value
            End Set
        End Property


        Public Property GLOBAL_TAX_CODE() As System.Single
            Get
                Return Me.Field("GLOBAL_TAX_CODE")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("GLOBAL_TAX_CODE") = Value
            End Set
        End Property


        Public Property SETTLEMENT_DUE_DAYS() As System.Single
            Get
                Return Me.Field("SETTLEMENT_DUE_DAYS")
            End Get
            Set(ByVal Value As System.Single)
                Me.Field("SETTLEMENT_DUE_DAYS") = Value
            End Set
        End Property


        ''' <summary>
        ''' Int32 getters round a fractional value to the nearest even integer, as VB conversion
        ''' does: 2.5 reads as 2 and 3.5 as 4; values beyond the Int32 range raise
        ''' OverflowException.
        ''' </summary>
        Public Property EXTERNAL_USAGE() As System.Int32
            Get
                Return Me.Field("EXTERNAL_USAGE")
            End Get
            Set(ByVal Value As System.Int32)
                Me.Field("EXTERNAL_USAGE") = Value
            End Set
        End Property


        Public Property FIRST_ITEM() As System.Int32
            Get
                Return Me.Field("FIRST_ITEM")
            End Get
            Set(ByVal Value As System.Int32)
                Me.Field("FIRST_ITEM") = Value
            End Set
        End Property


        ''' <summary>
        ''' INVOICE_NUMBER is set and read like any other field; nothing here ties it to
        ''' GetNextNumber, so obtaining a number and assigning it are separate calls.
        ''' </summary>
        Public Property INVOICE_NUMBER() As System.Int32
            Get
                Return Me.Field("INVOICE_NUMBER")
            End Get
            Set(ByVal Value As System.Int32)
                Me.Field("INVOICE_NUMBER") = Value
            End Set
        End Property


        Public Property TOTAL_BYTES() As System.Int32
            Get
                Return Me.Field("TOTAL_BYTES")
            End Get
            Set(ByVal Value As System.Int32)
                Me.Field("TOTAL_BYTES") = Value
            End Set
        End Property


        ''' <summary>
        ''' Currency fields are Bytes, so the same 0 to 255 overflow rule on read applies as for
        ''' INVOICE_TYPE_CODE.
        ''' </summary>
        Public Property CURRENCY() As System.Byte
            Get
                Return Me.Field("CURRENCY")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("CURRENCY") = Value
            End Set
        End Property


        Public Property CURRENCY_USED() As System.Byte
            Get
                Return Me.Field("CURRENCY_USED")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("CURRENCY_USED") = Value
            End Set
        End Property


        Public Property DISCOUNT_TYPE() As System.Byte
            Get
                Return Me.Field("DISCOUNT_TYPE")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("DISCOUNT_TYPE") = Value
            End Set
        End Property


        Public Property PAYMENT_TYPE() As System.Byte
            Get
                Return Me.Field("PAYMENT_TYPE")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("PAYMENT_TYPE") = Value
            End Set
        End Property


        Public Property PRINTED_CODE() As System.Byte
            Get
                Return Me.Field("PRINTED_CODE")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("PRINTED_CODE") = Value
            End Set
        End Property


        Public Property STATUS() As System.Byte
            Get
                Return Me.Field("STATUS")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("STATUS") = Value
            End Set
        End Property


        Public Property QUOTE_STATUS() As System.Byte
            Get
                Return Me.Field("QUOTE_STATUS")
            End Get
            Set(ByVal Value As System.Byte)
                Me.Field("QUOTE_STATUS") = Value
            End Set
        End Property


        ''' <summary>
        ''' Last of the header wrappers; like every typed setter it fails through Field with the
        ''' wrapped Exception message when the header rejects the value.
        ''' </summary>
        Public Property SUPP_TEL_NUMBER() As System.String
            Get
                Return Me.Field("SUPP_TEL_NUMBER")
            End Get
            Set(ByVal Value As System.String)
                Me.Field("SUPP_TEL_NUMBER") = Value
            End Set
        End Property


    End Class
End Namespace
