Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PopRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARR_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.CARR_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_TAX_CODE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.CARR_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONSIGNMENT_REF() As String
            Get
                If Me.IsCONSIGNMENT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.CONSIGNMENT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.CONSIGNMENT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTACT_NAME() As String
            Get
                If Me.IsCONTACT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_CODE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.COST_CODE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_CODE_ID' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.COST_CODE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COURIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.COURIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURIER' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.COURIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY_USED() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.CURRENCY_USEDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY_USED' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.CURRENCY_USEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_1() As String
            Get
                If Me.IsDEL_ADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.DEL_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.DEL_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_2() As String
            Get
                If Me.IsDEL_ADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.DEL_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.DEL_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_3() As String
            Get
                If Me.IsDEL_ADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.DEL_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.DEL_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_4() As String
            Get
                If Me.IsDEL_ADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.DEL_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.DEL_ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_5() As String
            Get
                If Me.IsDEL_ADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.DEL_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.DEL_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.DELETED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETED_FLAG' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.DELETED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.DELIVERY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_DATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.DELIVERY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_NAME() As String
            Get
                If Me.IsDELIVERY_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.DELIVERY_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.DELIVERY_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.DISCOUNT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_TYPE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.DISCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.DUE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUE_DATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.DUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EURO_GROSS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.EURO_GROSSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EURO_GROSS' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.EURO_GROSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EURO_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.EURO_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EURO_RATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.EURO_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTERNAL_USAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.EXTERNAL_USAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTERNAL_USAGE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.EXTERNAL_USAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_ITEM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.FIRST_ITEMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_ITEM' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.FIRST_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOREIGN_GROSS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.FOREIGN_GROSSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOREIGN_GROSS' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.FOREIGN_GROSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOREIGN_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.FOREIGN_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOREIGN_RATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.FOREIGN_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLOBAL_DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.GLOBAL_DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLOBAL_DEPT_NUMBER' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.GLOBAL_DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INTRASTAT_STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.INTRASTAT_STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTRASTAT_STATUS' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.INTRASTAT_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_NUMBER() As String
            Get
                If Me.IsINVOICE_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.INVOICE_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.INVOICE_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMS_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.ITEMS_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMS_NET' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.ITEMS_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMS_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.ITEMS_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMS_TAX' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.ITEMS_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.LAST_UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_UPDATED' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.LAST_UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAME() As String
            Get
                If Me.IsNAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_1() As String
            Get
                If Me.IsNOTES_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.NOTES_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.NOTES_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_2() As String
            Get
                If Me.IsNOTES_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.NOTES_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.NOTES_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOTES_3() As String
            Get
                If Me.IsNOTES_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.NOTES_3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.NOTES_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.ORDER_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_DATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.ORDER_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_NUMBER() As Integer
            Get
                Return CType(Me(Me.tablePopRecord.ORDER_NUMBERColumn),Integer)
            End Get
            Set
                Me(Me.tablePopRecord.ORDER_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORDER_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.ORDER_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_TYPE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.ORDER_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_REF() As String
            Get
                If Me.IsPAYMENT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.PAYMENT_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.PAYMENT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.PAYMENT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_TYPE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.PAYMENT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSTED_CODE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.POSTED_CODEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSTED_CODE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.POSTED_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRACTICE_SOLUTIONS_REFN() As String
            Get
                If Me.IsPRACTICE_SOLUTIONS_REFNNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.PRACTICE_SOLUTIONS_REFNColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.PRACTICE_SOLUTIONS_REFNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRINTED_CODE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.PRINTED_CODEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINTED_CODE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.PRINTED_CODEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
