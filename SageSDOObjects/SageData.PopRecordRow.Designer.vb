Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PopRecordRow
        Inherits Global.System.Data.DataRow

        Private tablePopRecord As PopRecordDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePopRecord = CType(Me.Table, PopRecordDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ACCOUNT_REF() As String
            Get
                If Me.IsACCOUNT_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.ACCOUNT_REFColumn), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.ACCOUNT_REFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ADDRESS_1() As String
            Get
                If Me.IsADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.ADDRESS_1Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.ADDRESS_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ADDRESS_2() As String
            Get
                If Me.IsADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.ADDRESS_2Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.ADDRESS_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ADDRESS_3() As String
            Get
                If Me.IsADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.ADDRESS_3Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.ADDRESS_3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ADDRESS_4() As String
            Get
                If Me.IsADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.ADDRESS_4Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.ADDRESS_4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ADDRESS_5() As String
            Get
                If Me.IsADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.ADDRESS_5Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.ADDRESS_5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AMOUNT_PREPAID() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.AMOUNT_PREPAIDColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT_PREPAID' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.AMOUNT_PREPAIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BASE_AMOUNT_PAID() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.BASE_AMOUNT_PAIDColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_AMOUNT_PAID' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.BASE_AMOUNT_PAIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BASE_CARR_NET() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.BASE_CARR_NETColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CARR_NET' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.BASE_CARR_NETColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BASE_CARR_TAX() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.BASE_CARR_TAXColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_CARR_TAX' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.BASE_CARR_TAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BASE_SETT_DISC_RATE() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.BASE_SETT_DISC_RATEColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_SETT_DISC_RATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.BASE_SETT_DISC_RATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BASE_TOT_NET() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.BASE_TOT_NETColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TOT_NET' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.BASE_TOT_NETColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BASE_TOT_TAX() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.BASE_TOT_TAXColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TOT_TAX' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.BASE_TOT_TAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CARR_DEPT_NUMBER() As Short
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.CARR_DEPT_NUMBERColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_DEPT_NUMBER' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tablePopRecord.CARR_DEPT_NUMBERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CARR_NET() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.CARR_NETColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_NET' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.CARR_NETColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CARR_NOM_CODE() As String
            Get
                If Me.IsCARR_NOM_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.CARR_NOM_CODEColumn), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tablePopRecord.CARR_NOM_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CARR_TAX() As Double
            Get
                Try
                    Return CType(Me(Me.tablePopRecord.CARR_TAXColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARR_TAX' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablePopRecord.CARR_TAXColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJECT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.PROJECT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECT_ID' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.PROJECT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECURRING_REFERENCE() As String
            Get
                If Me.IsRECURRING_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.RECURRING_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.RECURRING_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.SETTLEMENT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DISC_RATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.SETTLEMENT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.SETTLEMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DUE_DAYS' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.SETTLEMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STATUS() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.STATUSColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUPP_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.SUPP_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUPP_DISC_RATE' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.SUPP_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUPP_ORDER_NUMBER() As String
            Get
                If Me.IsSUPP_ORDER_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.SUPP_ORDER_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.SUPP_ORDER_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUPP_TEL_NUMBER() As String
            Get
                If Me.IsSUPP_TEL_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.SUPP_TEL_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.SUPP_TEL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAKEN_BY() As String
            Get
                If Me.IsTAKEN_BYNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopRecord.TAKEN_BYColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopRecord.TAKEN_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTAL_BYTES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopRecord.TOTAL_BYTESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_BYTES' in table 'PopRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopRecord.TOTAL_BYTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseRecordRow() As PurchaseRecordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PurchaseRecord_PopRecord")),PurchaseRecordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PurchaseRecord_PopRecord"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_REFNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ACCOUNT_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_REFNull()
            Me(Me.tablePopRecord.ACCOUNT_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_1Null()
            Me(Me.tablePopRecord.ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_2Null()
            Me(Me.tablePopRecord.ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_3Null()
            Me(Me.tablePopRecord.ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_4Null()
            Me(Me.tablePopRecord.ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_5Null()
            Me(Me.tablePopRecord.ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAMOUNT_PREPAIDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.AMOUNT_PREPAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAMOUNT_PREPAIDNull()
            Me(Me.tablePopRecord.AMOUNT_PREPAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_AMOUNT_PAIDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.BASE_AMOUNT_PAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_AMOUNT_PAIDNull()
            Me(Me.tablePopRecord.BASE_AMOUNT_PAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_CARR_NETNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.BASE_CARR_NETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_CARR_NETNull()
            Me(Me.tablePopRecord.BASE_CARR_NETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_CARR_TAXNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.BASE_CARR_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_CARR_TAXNull()
            Me(Me.tablePopRecord.BASE_CARR_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_SETT_DISC_RATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.BASE_SETT_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_SETT_DISC_RATENull()
            Me(Me.tablePopRecord.BASE_SETT_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_TOT_NETNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.BASE_TOT_NETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_TOT_NETNull()
            Me(Me.tablePopRecord.BASE_TOT_NETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_TOT_TAXNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.BASE_TOT_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_TOT_TAXNull()
            Me(Me.tablePopRecord.BASE_TOT_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARR_DEPT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CARR_DEPT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARR_DEPT_NUMBERNull()
            Me(Me.tablePopRecord.CARR_DEPT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARR_NETNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CARR_NETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARR_NETNull()
            Me(Me.tablePopRecord.CARR_NETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARR_NOM_CODENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CARR_NOM_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARR_NOM_CODENull()
            Me(Me.tablePopRecord.CARR_NOM_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARR_TAXNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CARR_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARR_TAXNull()
            Me(Me.tablePopRecord.CARR_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARR_TAX_CODENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CARR_TAX_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARR_TAX_CODENull()
            Me(Me.tablePopRecord.CARR_TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONSIGNMENT_REFNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CONSIGNMENT_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONSIGNMENT_REFNull()
            Me(Me.tablePopRecord.CONSIGNMENT_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONTACT_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CONTACT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONTACT_NAMENull()
            Me(Me.tablePopRecord.CONTACT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_CODE_IDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.COST_CODE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_CODE_IDNull()
            Me(Me.tablePopRecord.COST_CODE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOURIERNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.COURIERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOURIERNull()
            Me(Me.tablePopRecord.COURIERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCURRENCYNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCURRENCYNull()
            Me(Me.tablePopRecord.CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCURRENCY_USEDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.CURRENCY_USEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCURRENCY_USEDNull()
            Me(Me.tablePopRecord.CURRENCY_USEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DEL_ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_1Null()
            Me(Me.tablePopRecord.DEL_ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DEL_ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_2Null()
            Me(Me.tablePopRecord.DEL_ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DEL_ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_3Null()
            Me(Me.tablePopRecord.DEL_ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DEL_ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_4Null()
            Me(Me.tablePopRecord.DEL_ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DEL_ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_5Null()
            Me(Me.tablePopRecord.DEL_ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELETED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DELETED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELETED_FLAGNull()
            Me(Me.tablePopRecord.DELETED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELIVERY_DATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DELIVERY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELIVERY_DATENull()
            Me(Me.tablePopRecord.DELIVERY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELIVERY_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DELIVERY_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELIVERY_NAMENull()
            Me(Me.tablePopRecord.DELIVERY_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DISCOUNT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_TYPENull()
            Me(Me.tablePopRecord.DISCOUNT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDUE_DATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.DUE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDUE_DATENull()
            Me(Me.tablePopRecord.DUE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEURO_GROSSNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.EURO_GROSSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEURO_GROSSNull()
            Me(Me.tablePopRecord.EURO_GROSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEURO_RATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.EURO_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEURO_RATENull()
            Me(Me.tablePopRecord.EURO_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXTERNAL_USAGENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.EXTERNAL_USAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXTERNAL_USAGENull()
            Me(Me.tablePopRecord.EXTERNAL_USAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_ITEMNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.FIRST_ITEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_ITEMNull()
            Me(Me.tablePopRecord.FIRST_ITEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOREIGN_GROSSNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.FOREIGN_GROSSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOREIGN_GROSSNull()
            Me(Me.tablePopRecord.FOREIGN_GROSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOREIGN_RATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.FOREIGN_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOREIGN_RATENull()
            Me(Me.tablePopRecord.FOREIGN_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLOBAL_DEPT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.GLOBAL_DEPT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLOBAL_DEPT_NUMBERNull()
            Me(Me.tablePopRecord.GLOBAL_DEPT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINTRASTAT_STATUSNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.INTRASTAT_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINTRASTAT_STATUSNull()
            Me(Me.tablePopRecord.INTRASTAT_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.INVOICE_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_NUMBERNull()
            Me(Me.tablePopRecord.INVOICE_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMS_NETNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ITEMS_NETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMS_NETNull()
            Me(Me.tablePopRecord.ITEMS_NETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMS_TAXNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ITEMS_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMS_TAXNull()
            Me(Me.tablePopRecord.ITEMS_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_UPDATEDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.LAST_UPDATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_UPDATEDNull()
            Me(Me.tablePopRecord.LAST_UPDATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAMENull()
            Me(Me.tablePopRecord.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNOTES_1Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.NOTES_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNOTES_1Null()
            Me(Me.tablePopRecord.NOTES_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNOTES_2Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.NOTES_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNOTES_2Null()
            Me(Me.tablePopRecord.NOTES_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNOTES_3Null() As Boolean
            Return Me.IsNull(Me.tablePopRecord.NOTES_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNOTES_3Null()
            Me(Me.tablePopRecord.NOTES_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsORDER_DATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ORDER_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetORDER_DATENull()
            Me(Me.tablePopRecord.ORDER_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsORDER_TYPENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.ORDER_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetORDER_TYPENull()
            Me(Me.tablePopRecord.ORDER_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_REFNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.PAYMENT_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_REFNull()
            Me(Me.tablePopRecord.PAYMENT_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_TYPENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.PAYMENT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_TYPENull()
            Me(Me.tablePopRecord.PAYMENT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPOSTED_CODENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.POSTED_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPOSTED_CODENull()
            Me(Me.tablePopRecord.POSTED_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRACTICE_SOLUTIONS_REFNNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.PRACTICE_SOLUTIONS_REFNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRACTICE_SOLUTIONS_REFNNull()
            Me(Me.tablePopRecord.PRACTICE_SOLUTIONS_REFNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRINTED_CODENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.PRINTED_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRINTED_CODENull()
            Me(Me.tablePopRecord.PRINTED_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJECT_IDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.PROJECT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJECT_IDNull()
            Me(Me.tablePopRecord.PROJECT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_CREATE_DATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.RECORD_CREATE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_CREATE_DATENull()
            Me(Me.tablePopRecord.RECORD_CREATE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_DELETEDNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.RECORD_DELETEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_DELETEDNull()
            Me(Me.tablePopRecord.RECORD_DELETEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_MODIFY_DATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.RECORD_MODIFY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_MODIFY_DATENull()
            Me(Me.tablePopRecord.RECORD_MODIFY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECURRING_REFERENCENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.RECURRING_REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECURRING_REFERENCENull()
            Me(Me.tablePopRecord.RECURRING_REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DISC_RATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.SETTLEMENT_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DISC_RATENull()
            Me(Me.tablePopRecord.SETTLEMENT_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DUE_DAYSNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.SETTLEMENT_DUE_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DUE_DAYSNull()
            Me(Me.tablePopRecord.SETTLEMENT_DUE_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTATUSNull()
            Me(Me.tablePopRecord.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUPP_DISC_RATENull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.SUPP_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUPP_DISC_RATENull()
            Me(Me.tablePopRecord.SUPP_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUPP_ORDER_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.SUPP_ORDER_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUPP_ORDER_NUMBERNull()
            Me(Me.tablePopRecord.SUPP_ORDER_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUPP_TEL_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.SUPP_TEL_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUPP_TEL_NUMBERNull()
            Me(Me.tablePopRecord.SUPP_TEL_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAKEN_BYNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.TAKEN_BYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAKEN_BYNull()
            Me(Me.tablePopRecord.TAKEN_BYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOTAL_BYTESNull() As Boolean
            Return Me.IsNull(Me.tablePopRecord.TOTAL_BYTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOTAL_BYTESNull()
            Me(Me.tablePopRecord.TOTAL_BYTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetPopItemRows() As PopItemRow()
            If (Me.Table.ChildRelations("FK_PopRecord_PopItem") Is Nothing) Then
                Return New PopItemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PopRecord_PopItem")),PopItemRow())
            End If
        End Function
    End Class
    
End Class
