Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERVICE_ITEM_LINESNull()
            Me(Me.tableInvoiceItem.SERVICE_ITEM_LINESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTOCK_CODENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.STOCK_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTOCK_CODENull()
            Me(Me.tableInvoiceItem.STOCK_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_AMOUNTNull()
            Me(Me.tableInvoiceItem.TAX_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_CODENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_CODENull()
            Me(Me.tableInvoiceItem.TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_FLAGNull()
            Me(Me.tableInvoiceItem.TAX_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_RATENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_RATENull()
            Me(Me.tableInvoiceItem.TAX_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTEXTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTEXTNull()
            Me(Me.tableInvoiceItem.TEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNIT_OF_SALENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.UNIT_OF_SALEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNIT_OF_SALENull()
            Me(Me.tableInvoiceItem.UNIT_OF_SALEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNIT_PRICENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.UNIT_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNIT_PRICENull()
            Me(Me.tableInvoiceItem.UNIT_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SopRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tableSopRecord As SopRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSopRecord = CType(Me.Table,SopRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_REF() As String
            Get
                If Me.IsACCOUNT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.ACCOUNT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.ACCOUNT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_1() As String
            Get
                If Me.IsADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_2() As String
            Get
                If Me.IsADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_3() As String
            Get
                If Me.IsADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_4() As String
            Get
                If Me.IsADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_5() As String
            Get
                If Me.IsADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AMOUNT_PREPAID() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.AMOUNT_PREPAIDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT_PREPAID' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.AMOUNT_PREPAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_CODE() As String
            Get
                If Me.IsBANK_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.BANK_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.BANK_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_AMOUNT_PAID() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_AMOUNT_PAIDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_AMOUNT_PAID' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_AMOUNT_PAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_CARR_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_CARR_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CARR_NET' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_CARR_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_CARR_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_CARR_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CARR_TAX' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_CARR_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_NETVALUE_DISCOUNT' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_SETT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_SETT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_SETT_DISC_RATE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_SETT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_TOT_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_TOT_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TOT_NET' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_TOT_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_TOT_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.BASE_TOT_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TOT_TAX' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.BASE_TOT_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CARR_DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_DEPT_NUMBER' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CARR_DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CARR_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_NET' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CARR_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_NOM_CODE() As String
            Get
                If Me.IsCARR_NOM_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.CARR_NOM_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.CARR_NOM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CARR_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_TAX' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CARR_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CARR_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_TAX_CODE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CARR_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONSIGNMENT_REF() As String
            Get
                If Me.IsCONSIGNMENT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.CONSIGNMENT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.CONSIGNMENT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTACT_NAME() As String
            Get
                If Me.IsCONTACT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COURIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.COURIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURIER' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.COURIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY_USED() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CURRENCY_USEDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY_USED' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CURRENCY_USEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUST_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.CUST_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_DISC_RATE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.CUST_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUST_ORDER_NUMBER() As String
            Get
                If Me.IsCUST_ORDER_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.CUST_ORDER_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.CUST_ORDER_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUST_TEL_NUMBER() As String
            Get
                If Me.IsCUST_TEL_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.CUST_TEL_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.CUST_TEL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEF_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.DEF_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEF_TAX_CODE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.DEF_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_1() As String
            Get
                If Me.IsDEL_ADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DEL_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DEL_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_2() As String
            Get
                If Me.IsDEL_ADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DEL_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DEL_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_3() As String
            Get
                If Me.IsDEL_ADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DEL_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DEL_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_4() As String
            Get
                If Me.IsDEL_ADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DEL_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DEL_ADDRESS_4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
