Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE_MEMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_TYPE_MEMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE_MEMBER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_TYPE_MEMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_1() As String
            Get
                If Me.IsADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_2() As String
            Get
                If Me.IsADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_3() As String
            Get
                If Me.IsADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_4() As String
            Get
                If Me.IsADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_5() As String
            Get
                If Me.IsADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANALYSIS_1() As String
            Get
                If Me.IsANALYSIS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ANALYSIS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ANALYSIS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANALYSIS_2() As String
            Get
                If Me.IsANALYSIS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ANALYSIS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ANALYSIS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANALYSIS_3() As String
            Get
                If Me.IsANALYSIS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ANALYSIS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ANALYSIS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AVERAGE_PAY_DAYS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.AVERAGE_PAY_DAYSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVERAGE_PAY_DAYS' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.AVERAGE_PAY_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BACS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.BACSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACS' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.BACSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BACS_REFERENCE() As String
            Get
                If Me.IsBACS_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BACS_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BACS_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.BALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BALANCE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.BALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ACCOUNT_NAME() As String
            Get
                If Me.IsBANK_ACCOUNT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ACCOUNT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ACCOUNT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ACCOUNT_NUMBER() As String
            Get
                If Me.IsBANK_ACCOUNT_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ACCOUNT_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ACCOUNT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDITIONAL_REF1() As String
            Get
                If Me.IsBANK_ADDITIONAL_REF1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDITIONAL_REF2() As String
            Get
                If Me.IsBANK_ADDITIONAL_REF2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDITIONAL_REF3() As String
            Get
                If Me.IsBANK_ADDITIONAL_REF3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_1() As String
            Get
                If Me.IsBANK_ADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_2() As String
            Get
                If Me.IsBANK_ADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_3() As String
            Get
                If Me.IsBANK_ADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_4() As String
            Get
                If Me.IsBANK_ADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_5() As String
            Get
                If Me.IsBANK_ADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_BICSWIFT() As String
            Get
                If Me.IsBANK_BICSWIFTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_BICSWIFTColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_BICSWIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_IBAN() As String
            Get
                If Me.IsBANK_IBANNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_IBANColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_IBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_NAME() As String
            Get
                If Me.IsBANK_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ROLL_NUMBER() As String
            Get
                If Me.IsBANK_ROLL_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_ROLL_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_ROLL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_SORT_CODE() As String
            Get
                If Me.IsBANK_SORT_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BANK_SORT_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BANK_SORT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUILD_SOCIETY_REF() As String
            Get
                If Me.IsBUILD_SOCIETY_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.BUILD_SOCIETY_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.BUILD_SOCIETY_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUILDING_SOCIETY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.BUILDING_SOCIETYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUILDING_SOCIETY' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.BUILDING_SOCIETYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAN_APPLY_CHARGES() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CAN_APPLY_CHARGESColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAN_APPLY_CHARGES' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CAN_APPLY_CHARGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTACT_NAME() As String
            Get
                If Me.IsCONTACT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CODE() As String
            Get
                If Me.IsCOUNTRY_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.COUNTRY_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.COUNTRY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_APP_RECEIVED() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_APP_RECEIVEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_APP_RECEIVED' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_APP_RECEIVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_APPLIED_FOR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_APPLIED_FORColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_APPLIED_FOR' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_APPLIED_FORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_BF' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_BUREAU() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_BUREAUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_BUREAU' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_BUREAUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_CARD_NO() As String
            Get
                If Me.IsCREDIT_CARD_NONull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.CREDIT_CARD_NOColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_CARD_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_CF' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_LIMIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_LIMITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_LIMIT' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_LIMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH1' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH10' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREDIT_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.CREDIT_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT_MTH11' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.CREDIT_MTH11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
