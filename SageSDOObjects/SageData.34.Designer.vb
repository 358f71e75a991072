Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH12' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH2' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH3' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH4' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH5' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH6' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH7' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH8' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH9' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_POSITION() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_POSITIONColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_POSITION' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_REFERENCE() As String
            Get
                If Me.IsCREDIT_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.CREDIT_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DATE_CREDIT_APP_RECEIVED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DATE_CREDIT_APP_RECEIVEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_CREDIT_APP_RECEIVED' in table 'SalesRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DATE_CREDIT_APP_RECEIVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DECLARATION_VALID_FROM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DECLARATION_VALID_FROMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECLARATION_VALID_FROM' in table 'SalesRecord' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DECLARATION_VALID_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEF_NOM_CODE() As String
            Get
                If Me.IsDEF_NOM_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEF_NOM_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEF_NOM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEF_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DEF_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEF_TAX_CODE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DEF_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_1() As String
            Get
                If Me.IsDEL_ADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_2() As String
            Get
                If Me.IsDEL_ADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_3() As String
            Get
                If Me.IsDEL_ADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_4() As String
            Get
                If Me.IsDEL_ADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_5() As String
            Get
                If Me.IsDEL_ADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_CONTACT_NAME() As String
            Get
                If Me.IsDEL_CONTACT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_FAX() As String
            Get
                If Me.IsDEL_FAXNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_FAXColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_NAME() As String
            Get
                If Me.IsDEL_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_TELEPHONE() As String
            Get
                If Me.IsDEL_TELEPHONENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.DEL_TELEPHONEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.DEL_TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DELETED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETED_FLAG' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DELETED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT_NUMBER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DISCOUNT_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_RATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DISCOUNT_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DISCOUNT_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_TYPE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DISCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUNS_NUMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.DUNS_NUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUNS_NUMBER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.DUNS_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property E_MAIL() As String
            Get
                If Me.IsE_MAILNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.E_MAILColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EC_CODE() As String
            Get
                If Me.IsEC_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.EC_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.EC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTERNAL_USAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.EXTERNAL_USAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTERNAL_USAGE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.EXTERNAL_USAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FAX() As String
            Get
                If Me.IsFAXNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.FAXColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.FIRST_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_HEADER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.FIRST_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_INVOICE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.FIRST_INVOICEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_INVOICE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.FIRST_INVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GIFT_AID_ENABLED() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.GIFT_AID_ENABLEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GIFT_AID_ENABLED' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.GIFT_AID_ENABLEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HOLD_MAIL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.HOLD_MAILColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOLD_MAIL' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.HOLD_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INACTIVE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INACTIVEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INACTIVE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.INVOICE_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_BF' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.INVOICE_BFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
