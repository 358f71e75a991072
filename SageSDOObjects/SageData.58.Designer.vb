Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PurchaseRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CODE() As String
            Get
                If Me.IsCOUNTRY_CODENull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.COUNTRY_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.COUNTRY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_APP_RECEIVED() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_APP_RECEIVEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_APP_RECEIVED' in table 'PurchaseRecord' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_APP_RECEIVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_APPLIED_FOR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_APPLIED_FORColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_APPLIED_FOR' in table 'PurchaseRecord' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_APPLIED_FORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_BF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_BUREAU() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_BUREAUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_BUREAU' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_BUREAUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_CARD_NO() As String
            Get
                If Me.IsCREDIT_CARD_NONull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_CARD_NOColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_CARD_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_CF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_LIMIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_LIMITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_LIMIT' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_LIMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH1' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH10' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH11' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH12' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH2' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH3' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH4' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH5' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH6' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH7' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH8' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH9' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_POSITION() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_POSITIONColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_POSITION' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_REFERENCE() As String
            Get
                If Me.IsCREDIT_REFERENCENull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.CREDIT_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.CREDIT_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DATE_CREDIT_APP_RECEIVED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DATE_CREDIT_APP_RECEIVEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_CREDIT_APP_RECEIVED' in table 'PurchaseRecord' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DATE_CREDIT_APP_RECEIVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DECLARATION_VALID_FROM() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DECLARATION_VALID_FROMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECLARATION_VALID_FROM' in table 'PurchaseRecord' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DECLARATION_VALID_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEF_NOM_CODE() As String
            Get
                If Me.IsDEF_NOM_CODENull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEF_NOM_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEF_NOM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEF_TAX_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DEF_TAX_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEF_TAX_CODE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEF_TAX_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_1() As String
            Get
                If Me.IsDEL_ADDRESS_1Null = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_2() As String
            Get
                If Me.IsDEL_ADDRESS_2Null = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_3() As String
            Get
                If Me.IsDEL_ADDRESS_3Null = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_4() As String
            Get
                If Me.IsDEL_ADDRESS_4Null = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_ADDRESS_5() As String
            Get
                If Me.IsDEL_ADDRESS_5Null = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_CONTACT_NAME() As String
            Get
                If Me.IsDEL_CONTACT_NAMENull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_FAX() As String
            Get
                If Me.IsDEL_FAXNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_FAXColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_NAME() As String
            Get
                If Me.IsDEL_NAMENull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEL_TELEPHONE() As String
            Get
                If Me.IsDEL_TELEPHONENull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.DEL_TELEPHONEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEL_TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DELETED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETED_FLAG' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DELETED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT_NUMBER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.DISCOUNT_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_RATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.DISCOUNT_RATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
