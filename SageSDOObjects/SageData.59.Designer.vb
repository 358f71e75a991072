Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PurchaseRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DISCOUNT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_TYPE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DISCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUNS_NUMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DUNS_NUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUNS_NUMBER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DUNS_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property E_MAIL() As String
            Get
                If Me.IsE_MAILNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.E_MAILColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EC_CODE() As String
            Get
                If Me.IsEC_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.EC_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.EC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTERNAL_USAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.EXTERNAL_USAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTERNAL_USAGE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.EXTERNAL_USAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FAX() As String
            Get
                If Me.IsFAXNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.FAXColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.FIRST_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_HEADER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.FIRST_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_INVOICE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.FIRST_INVOICEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_INVOICE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.FIRST_INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GIFT_AID_ENABLED() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.GIFT_AID_ENABLEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GIFT_AID_ENABLED' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.GIFT_AID_ENABLEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HOLD_MAIL() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.HOLD_MAILColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOLD_MAIL' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.HOLD_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INACTIVE() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INACTIVEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INACTIVE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_BF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_CF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH1' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH10' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH11' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH12' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH2' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH3' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH4' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH5' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH6' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH7' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH8' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.INVOICE_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_MTH9' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.INVOICE_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_CREDIT_REV() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.LAST_CREDIT_REVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_CREDIT_REV' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.LAST_CREDIT_REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.LAST_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_HEADER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.LAST_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_INV_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.LAST_INV_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_INV_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.LAST_INV_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_PAY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.LAST_PAY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_PAY_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.LAST_PAY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.LAST_UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_UPDATED' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.LAST_UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMBER_REMINDER_DATE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.MEMBER_REMINDER_DATEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBER_REMINDER_DATE' in table 'PurchaseRecord' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.MEMBER_REMINDER_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMBER_RENEWAL_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.MEMBER_RENEWAL_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBER_RENEWAL_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.MEMBER_RENEWAL_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMBER_SINCET() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.MEMBER_SINCETColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBER_SINCET' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.MEMBER_SINCETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMO_OFFSET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.MEMO_OFFSETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO_OFFSET' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.MEMO_OFFSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEMO_SIZE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.MEMO_SIZEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO_SIZE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.MEMO_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MODIFY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.MODIFYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFY' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.MODIFYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAME() As String
            Get
                If Me.IsNAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.NAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
