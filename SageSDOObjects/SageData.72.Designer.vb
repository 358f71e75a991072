Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SopRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_5() As String
            Get
                If Me.IsDEL_ADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DEL_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DEL_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.DELETED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETED_FLAG' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.DELETED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_NAME() As String
            Get
                If Me.IsDELIVERY_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DELIVERY_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DELIVERY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPATCH_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.DESPATCH_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESPATCH_DATE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.DESPATCH_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_COMMENT1() As String
            Get
                If Me.IsDISCOUNT_COMMENT1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DISCOUNT_COMMENT1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DISCOUNT_COMMENT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_COMMENT2() As String
            Get
                If Me.IsDISCOUNT_COMMENT2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DISCOUNT_COMMENT2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DISCOUNT_COMMENT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.DISCOUNT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_TYPE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.DISCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUNS_NUMBER() As String
            Get
                If Me.IsDUNS_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.DUNS_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.DUNS_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EURO_GROSS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.EURO_GROSSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EURO_GROSS' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.EURO_GROSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EURO_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.EURO_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EURO_RATE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.EURO_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTERNAL_USAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.EXTERNAL_USAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTERNAL_USAGE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.EXTERNAL_USAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_ITEM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.FIRST_ITEMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_ITEM' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.FIRST_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOREIGN_GROSS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.FOREIGN_GROSSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOREIGN_GROSS' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.FOREIGN_GROSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOREIGN_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.FOREIGN_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOREIGN_RATE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.FOREIGN_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.GLOBAL_DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLOBAL_DEPT_NUMBER' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.GLOBAL_DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_DETAILS() As String
            Get
                If Me.IsGLOBAL_DETAILSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.GLOBAL_DETAILSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.GLOBAL_DETAILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_NOM_CODE() As String
            Get
                If Me.IsGLOBAL_NOM_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.GLOBAL_NOM_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.GLOBAL_NOM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.GLOBAL_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLOBAL_TAX_CODE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.GLOBAL_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INTRASTAT_STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.INTRASTAT_STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTRASTAT_STATUS' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.INTRASTAT_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_NUMBER() As String
            Get
                If Me.IsINVOICE_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.INVOICE_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.INVOICE_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMS_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.ITEMS_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMS_NET' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.ITEMS_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.LAST_NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_NETVALUE_DISCOUNT' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.LAST_NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMS_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.ITEMS_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMS_TAX' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.ITEMS_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.LAST_UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_UPDATED' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.LAST_UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAME() As String
            Get
                If Me.IsNAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NETVALUE_DESCRIPTION() As String
            Get
                If Me.IsNETVALUE_DESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.NETVALUE_DESCRIPTIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.NETVALUE_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NETVALUE_DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.NETVALUE_DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETVALUE_DISCOUNT' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NETVALUE_DISCOUNT_PERCENT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.NETVALUE_DISCOUNT_PERCENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETVALUE_DISCOUNT_PERCENT' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.NETVALUE_DISCOUNT_PERCENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_1() As String
            Get
                If Me.IsNOTES_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.NOTES_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.NOTES_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_2() As String
            Get
                If Me.IsNOTES_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.NOTES_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.NOTES_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_3() As String
            Get
                If Me.IsNOTES_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.NOTES_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.NOTES_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.ORDER_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_DATE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.ORDER_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_NUMBER() As Integer
            Get
                Return CType(Me(Me.tableSopRecord.ORDER_NUMBERColumn),Integer)
            End Get
            Set
                Me(Me.tableSopRecord.ORDER_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.ORDER_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_TYPE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.ORDER_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_REF() As String
            Get
                If Me.IsPAYMENT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.PAYMENT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.PAYMENT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.PAYMENT_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_TAX_CODE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.PAYMENT_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.PAYMENT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_TYPE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.PAYMENT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRACTICE_SOLUTIONS_REFN() As String
            Get
                If Me.IsPRACTICE_SOLUTIONS_REFNNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSopRecord.PRACTICE_SOLUTIONS_REFNColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSopRecord.PRACTICE_SOLUTIONS_REFNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRINTED_CODE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.PRINTED_CODEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINTED_CODE' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.PRINTED_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QUOTE_EXPIRY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.QUOTE_EXPIRYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUOTE_EXPIRY' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.QUOTE_EXPIRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QUOTE_STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSopRecord.QUOTE_STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUOTE_STATUS' in table 'SopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSopRecord.QUOTE_STATUSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
