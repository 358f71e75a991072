Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_CARR_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.BASE_CARR_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CARR_TAX' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.BASE_CARR_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.BASE_NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_NETVALUE_DISCOUNT' in table 'InvoiceRecord' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.BASE_NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_SETT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.BASE_SETT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_SETT_DISC_RATE' in table 'InvoiceRecord' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.BASE_SETT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_TOT_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.BASE_TOT_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TOT_NET' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.BASE_TOT_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_TOT_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.BASE_TOT_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TOT_TAX' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.BASE_TOT_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CARR_DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_DEPT_NUMBER' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CARR_DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CARR_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_NET' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CARR_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_NOM_CODE() As String
            Get
                If Me.IsCARR_NOM_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.CARR_NOM_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.CARR_NOM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CARR_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_TAX' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CARR_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CARR_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_TAX_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CARR_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONSIGNMENT_REF() As String
            Get
                If Me.IsCONSIGNMENT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.CONSIGNMENT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.CONSIGNMENT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTACT_NAME() As String
            Get
                If Me.IsCONTACT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COURIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.COURIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURIER' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.COURIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY_USED() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CURRENCY_USEDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY_USED' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CURRENCY_USEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUST_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.CUST_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUST_DISC_RATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.CUST_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUST_ORDER_NUMBER() As String
            Get
                If Me.IsCUST_ORDER_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.CUST_ORDER_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.CUST_ORDER_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUST_TEL_NUMBER() As String
            Get
                If Me.IsCUST_TEL_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.CUST_TEL_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.CUST_TEL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEF_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.DEF_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEF_TAX_CODE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.DEF_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_1() As String
            Get
                If Me.IsDEL_ADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DEL_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DEL_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_2() As String
            Get
                If Me.IsDEL_ADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DEL_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DEL_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_3() As String
            Get
                If Me.IsDEL_ADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DEL_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DEL_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_4() As String
            Get
                If Me.IsDEL_ADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DEL_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DEL_ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_5() As String
            Get
                If Me.IsDEL_ADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DEL_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DEL_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.DELETED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETED_FLAG' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.DELETED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_NAME() As String
            Get
                If Me.IsDELIVERY_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DELIVERY_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DELIVERY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_COMMENT1() As String
            Get
                If Me.IsDISCOUNT_COMMENT1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DISCOUNT_COMMENT1Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DISCOUNT_COMMENT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_COMMENT2() As String
            Get
                If Me.IsDISCOUNT_COMMENT2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.DISCOUNT_COMMENT2Column),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.DISCOUNT_COMMENT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.DISCOUNT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_TYPE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.DISCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUNS_NUMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.DUNS_NUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUNS_NUMBER' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.DUNS_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EURO_GROSS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.EURO_GROSSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EURO_GROSS' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.EURO_GROSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EURO_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.EURO_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EURO_RATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.EURO_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTERNAL_USAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.EXTERNAL_USAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTERNAL_USAGE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.EXTERNAL_USAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_ITEM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.FIRST_ITEMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_ITEM' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.FIRST_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOREIGN_GROSS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.FOREIGN_GROSSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOREIGN_GROSS' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.FOREIGN_GROSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOREIGN_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.FOREIGN_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOREIGN_RATE' in table 'InvoiceRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.FOREIGN_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRecord.GLOBAL_DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLOBAL_DEPT_NUMBER' in table 'InvoiceRecord' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRecord.GLOBAL_DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_DETAILS() As String
            Get
                If Me.IsGLOBAL_DETAILSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.GLOBAL_DETAILSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.GLOBAL_DETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_NOM_CODE() As String
            Get
                If Me.IsGLOBAL_NOM_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceRecord.GLOBAL_NOM_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceRecord.GLOBAL_NOM_CODEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
