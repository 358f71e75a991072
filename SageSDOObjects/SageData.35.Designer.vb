Option Strict Off
Option Explicit On


Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_CF' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH1' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH2' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH3' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH4' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH5' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH6' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH7' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH8' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH9' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH10' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH11' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH12' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_CREDIT_REV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.LAST_CREDIT_REVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_CREDIT_REV' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.LAST_CREDIT_REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.LAST_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_HEADER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.LAST_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_INV_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.LAST_INV_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_INV_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.LAST_INV_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_PAY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.LAST_PAY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_PAY_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.LAST_PAY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.LAST_UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_UPDATED' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.LAST_UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMBER_REMINDER_DATE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.MEMBER_REMINDER_DATEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBER_REMINDER_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.MEMBER_REMINDER_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMBER_RENEWAL_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.MEMBER_RENEWAL_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBER_RENEWAL_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.MEMBER_RENEWAL_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMBER_SINCE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.MEMBER_SINCEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBER_SINCE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.MEMBER_SINCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMO_OFFSET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.MEMO_OFFSETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO_OFFSET' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.MEMO_OFFSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMO_SIZE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.MEMO_SIZEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO_SIZE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.MEMO_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MODIFY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.MODIFYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFY' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.MODIFYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAME() As String
            Get
                If Me.IsNAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NEXT_CREDIT_REV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.NEXT_CREDIT_REVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_CREDIT_REV' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.NEXT_CREDIT_REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO_OF_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.NO_OF_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_OF_HEADER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.NO_OF_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERRIDE_PRODUCT_TAX() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.OVERRIDE_PRODUCT_TAXColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERRIDE_PRODUCT_TAX' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.OVERRIDE_PRODUCT_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERRIDE_PRODUCT_NOMINAL() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.OVERRIDE_PRODUCT_NOMINALColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERRIDE_PRODUCT_NOMINAL' in table 'SalesRecord' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.OVERRIDE_PRODUCT_NOMINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_BF' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_CF' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_DUE_DAYS' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH1' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH2' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH3' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH4' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
