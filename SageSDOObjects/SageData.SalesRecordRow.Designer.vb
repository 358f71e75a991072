Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesRecord As SalesRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesRecord = CType(Me.Table,SalesRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_MANAGER() As String
            Get
                If Me.IsACCOUNT_MANAGERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_MANAGERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_MANAGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_ON_HOLD() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_ON_HOLDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_ON_HOLD' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_ON_HOLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_OPENED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_OPENEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_OPENED' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_OPENEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_REF() As String
            Get
                Return CType(Me(Me.tableSalesRecord.ACCOUNT_REFColumn),String)
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_STATUS' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE_CUSTOMER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_TYPE_CUSTOMERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE_CUSTOMER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_TYPE_CUSTOMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE_DONOR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.ACCOUNT_TYPE_DONORColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE_DONOR' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.ACCOUNT_TYPE_DONORColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH5' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH6' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH7' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH8' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH9' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH10' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH11' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PAYMENT_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH12' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PAYMENT_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_LIST_REF() As String
            Get
                If Me.IsPRICE_LIST_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.PRICE_LIST_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.PRICE_LIST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YEAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PRIOR_YEARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YEAR' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PRIOR_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIORITY_SUPPLIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.PRIORITY_SUPPLIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIORITY_SUPPLIER' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.PRIORITY_SUPPLIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_REP() As String
            Get
                If Me.IsSALES_REPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.SALES_REPColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.SALES_REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_INVOICES_ELECTRONICALLY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_INVOICES_ELECTRONICALLY' in table 'SalesRecord' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_LETTERS_ELECTRONICALLY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_LETTERS_ELECTRONICALLY' in table 'SalesRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DISC_RATE' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DUE_DAYS' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE() As String
            Get
                If Me.IsTELEPHONENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TELEPHONEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE_2() As String
            Get
                If Me.IsTELEPHONE_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TELEPHONE_2Column),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TELEPHONE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS() As String
            Get
                If Me.IsTERMSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TERMSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS_AGREED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS_AGREED_FLAG' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRADE_CONTACT() As String
            Get
                If Me.IsTRADE_CONTACTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.TRADE_CONTACTColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.TRADE_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_MTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.TURNOVER_MTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_MTD' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.TURNOVER_MTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_YTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalesRecord.TURNOVER_YTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_YTD' in table 'SalesRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesRecord.TURNOVER_YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT_REG_NUMBER() As String
            Get
                If Me.IsVAT_REG_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.VAT_REG_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.VAT_REG_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WWW() As String
            Get
                If Me.IsWWWNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSalesRecord.WWWColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSalesRecord.WWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_MANAGERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_MANAGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_MANAGERNull()
            Me(Me.tableSalesRecord.ACCOUNT_MANAGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_ON_HOLDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_ON_HOLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_ON_HOLDNull()
            Me(Me.tableSalesRecord.ACCOUNT_ON_HOLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_OPENEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_OPENEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_OPENEDNull()
            Me(Me.tableSalesRecord.ACCOUNT_OPENEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_STATUSNull()
            Me(Me.tableSalesRecord.ACCOUNT_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPENull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_CUSTOMERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPE_CUSTOMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_CUSTOMERNull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPE_CUSTOMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_DONORNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPE_DONORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_DONORNull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPE_DONORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_MEMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ACCOUNT_TYPE_MEMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_MEMBERNull()
            Me(Me.tableSalesRecord.ACCOUNT_TYPE_MEMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_1Null()
            Me(Me.tableSalesRecord.ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_2Null()
            Me(Me.tableSalesRecord.ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_3Null()
            Me(Me.tableSalesRecord.ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_4Null()
            Me(Me.tableSalesRecord.ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_5Null()
            Me(Me.tableSalesRecord.ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANALYSIS_1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ANALYSIS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANALYSIS_1Null()
            Me(Me.tableSalesRecord.ANALYSIS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANALYSIS_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ANALYSIS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANALYSIS_2Null()
            Me(Me.tableSalesRecord.ANALYSIS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANALYSIS_3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.ANALYSIS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANALYSIS_3Null()
            Me(Me.tableSalesRecord.ANALYSIS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAVERAGE_PAY_DAYSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.AVERAGE_PAY_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAVERAGE_PAY_DAYSNull()
            Me(Me.tableSalesRecord.AVERAGE_PAY_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBACSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BACSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBACSNull()
            Me(Me.tableSalesRecord.BACSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBACS_REFERENCENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BACS_REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBACS_REFERENCENull()
            Me(Me.tableSalesRecord.BACS_REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBALANCENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBALANCENull()
            Me(Me.tableSalesRecord.BALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ACCOUNT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ACCOUNT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ACCOUNT_NAMENull()
            Me(Me.tableSalesRecord.BANK_ACCOUNT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ACCOUNT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ACCOUNT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ACCOUNT_NUMBERNull()
            Me(Me.tableSalesRecord.BANK_ACCOUNT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDITIONAL_REF1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDITIONAL_REF1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDITIONAL_REF1Null()
            Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDITIONAL_REF2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDITIONAL_REF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDITIONAL_REF2Null()
            Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDITIONAL_REF3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDITIONAL_REF3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDITIONAL_REF3Null()
            Me(Me.tableSalesRecord.BANK_ADDITIONAL_REF3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_1Null()
            Me(Me.tableSalesRecord.BANK_ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_2Null()
            Me(Me.tableSalesRecord.BANK_ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_3Null()
            Me(Me.tableSalesRecord.BANK_ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_4Null()
            Me(Me.tableSalesRecord.BANK_ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_5Null()
            Me(Me.tableSalesRecord.BANK_ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_BICSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_BICSWIFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_BICSWIFTNull()
            Me(Me.tableSalesRecord.BANK_BICSWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_IBANNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_IBANNull()
            Me(Me.tableSalesRecord.BANK_IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_NAMENull()
            Me(Me.tableSalesRecord.BANK_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ROLL_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_ROLL_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ROLL_NUMBERNull()
            Me(Me.tableSalesRecord.BANK_ROLL_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_SORT_CODENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BANK_SORT_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_SORT_CODENull()
            Me(Me.tableSalesRecord.BANK_SORT_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUILD_SOCIETY_REFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BUILD_SOCIETY_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUILD_SOCIETY_REFNull()
            Me(Me.tableSalesRecord.BUILD_SOCIETY_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUILDING_SOCIETYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.BUILDING_SOCIETYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUILDING_SOCIETYNull()
            Me(Me.tableSalesRecord.BUILDING_SOCIETYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCAN_APPLY_CHARGESNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CAN_APPLY_CHARGESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCAN_APPLY_CHARGESNull()
            Me(Me.tableSalesRecord.CAN_APPLY_CHARGESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONTACT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CONTACT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONTACT_NAMENull()
            Me(Me.tableSalesRecord.CONTACT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_CODENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.COUNTRY_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_CODENull()
            Me(Me.tableSalesRecord.COUNTRY_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_APP_RECEIVEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_APP_RECEIVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_APP_RECEIVEDNull()
            Me(Me.tableSalesRecord.CREDIT_APP_RECEIVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_APPLIED_FORNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_APPLIED_FORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_APPLIED_FORNull()
            Me(Me.tableSalesRecord.CREDIT_APPLIED_FORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_BFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_BFNull()
            Me(Me.tableSalesRecord.CREDIT_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_BUREAUNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_BUREAUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_BUREAUNull()
            Me(Me.tableSalesRecord.CREDIT_BUREAUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_CARD_NONull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_CARD_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_CARD_NONull()
            Me(Me.tableSalesRecord.CREDIT_CARD_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_CFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_CFNull()
            Me(Me.tableSalesRecord.CREDIT_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_LIMITNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_LIMITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_LIMITNull()
            Me(Me.tableSalesRecord.CREDIT_LIMITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH1Null()
            Me(Me.tableSalesRecord.CREDIT_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH10Null()
            Me(Me.tableSalesRecord.CREDIT_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH11Null()
            Me(Me.tableSalesRecord.CREDIT_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH12Null()
            Me(Me.tableSalesRecord.CREDIT_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH2Null()
            Me(Me.tableSalesRecord.CREDIT_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH3Null()
            Me(Me.tableSalesRecord.CREDIT_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH4Null()
            Me(Me.tableSalesRecord.CREDIT_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH5Null()
            Me(Me.tableSalesRecord.CREDIT_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH6Null()
            Me(Me.tableSalesRecord.CREDIT_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH7Null()
            Me(Me.tableSalesRecord.CREDIT_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH8Null()
            Me(Me.tableSalesRecord.CREDIT_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH9Null()
            Me(Me.tableSalesRecord.CREDIT_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_POSITIONNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_POSITIONNull()
            Me(Me.tableSalesRecord.CREDIT_POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_REFERENCENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CREDIT_REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_REFERENCENull()
            Me(Me.tableSalesRecord.CREDIT_REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCURRENCYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.CURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCURRENCYNull()
            Me(Me.tableSalesRecord.CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDATE_CREDIT_APP_RECEIVEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DATE_CREDIT_APP_RECEIVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDATE_CREDIT_APP_RECEIVEDNull()
            Me(Me.tableSalesRecord.DATE_CREDIT_APP_RECEIVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDECLARATION_VALID_FROMNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DECLARATION_VALID_FROMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDECLARATION_VALID_FROMNull()
            Me(Me.tableSalesRecord.DECLARATION_VALID_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEF_NOM_CODENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEF_NOM_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEF_NOM_CODENull()
            Me(Me.tableSalesRecord.DEF_NOM_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEF_TAX_CODENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEF_TAX_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEF_TAX_CODENull()
            Me(Me.tableSalesRecord.DEF_TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_1Null()
            Me(Me.tableSalesRecord.DEL_ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_2Null()
            Me(Me.tableSalesRecord.DEL_ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_3Null()
            Me(Me.tableSalesRecord.DEL_ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_4Null()
            Me(Me.tableSalesRecord.DEL_ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_5Null()
            Me(Me.tableSalesRecord.DEL_ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_CONTACT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_CONTACT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_CONTACT_NAMENull()
            Me(Me.tableSalesRecord.DEL_CONTACT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_FAXNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_FAXNull()
            Me(Me.tableSalesRecord.DEL_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_NAMENull()
            Me(Me.tableSalesRecord.DEL_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_TELEPHONENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEL_TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_TELEPHONENull()
            Me(Me.tableSalesRecord.DEL_TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELETED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DELETED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELETED_FLAGNull()
            Me(Me.tableSalesRecord.DELETED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DEPT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPT_NUMBERNull()
            Me(Me.tableSalesRecord.DEPT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_RATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DISCOUNT_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_RATENull()
            Me(Me.tableSalesRecord.DISCOUNT_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DISCOUNT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_TYPENull()
            Me(Me.tableSalesRecord.DISCOUNT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDUNS_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.DUNS_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDUNS_NUMBERNull()
            Me(Me.tableSalesRecord.DUNS_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsE_MAILNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.E_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetE_MAILNull()
            Me(Me.tableSalesRecord.E_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEC_CODENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.EC_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEC_CODENull()
            Me(Me.tableSalesRecord.EC_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXTERNAL_USAGENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.EXTERNAL_USAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXTERNAL_USAGENull()
            Me(Me.tableSalesRecord.EXTERNAL_USAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFAXNull()
            Me(Me.tableSalesRecord.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_HEADERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.FIRST_HEADERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_HEADERNull()
            Me(Me.tableSalesRecord.FIRST_HEADERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_INVOICENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.FIRST_INVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_INVOICENull()
            Me(Me.tableSalesRecord.FIRST_INVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGIFT_AID_ENABLEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.GIFT_AID_ENABLEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGIFT_AID_ENABLEDNull()
            Me(Me.tableSalesRecord.GIFT_AID_ENABLEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHOLD_MAILNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.HOLD_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHOLD_MAILNull()
            Me(Me.tableSalesRecord.HOLD_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINACTIVENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INACTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINACTIVENull()
            Me(Me.tableSalesRecord.INACTIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_BFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_BFNull()
            Me(Me.tableSalesRecord.INVOICE_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_CFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_CFNull()
            Me(Me.tableSalesRecord.INVOICE_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH1Null()
            Me(Me.tableSalesRecord.INVOICE_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH2Null()
            Me(Me.tableSalesRecord.INVOICE_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH3Null()
            Me(Me.tableSalesRecord.INVOICE_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH4Null()
            Me(Me.tableSalesRecord.INVOICE_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH5Null()
            Me(Me.tableSalesRecord.INVOICE_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH6Null()
            Me(Me.tableSalesRecord.INVOICE_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH7Null()
            Me(Me.tableSalesRecord.INVOICE_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH8Null()
            Me(Me.tableSalesRecord.INVOICE_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH9Null()
            Me(Me.tableSalesRecord.INVOICE_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH10Null()
            Me(Me.tableSalesRecord.INVOICE_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH11Null()
            Me(Me.tableSalesRecord.INVOICE_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.INVOICE_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH12Null()
            Me(Me.tableSalesRecord.INVOICE_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_CREDIT_REVNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.LAST_CREDIT_REVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_CREDIT_REVNull()
            Me(Me.tableSalesRecord.LAST_CREDIT_REVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_HEADERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.LAST_HEADERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_HEADERNull()
            Me(Me.tableSalesRecord.LAST_HEADERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_INV_DATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.LAST_INV_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_INV_DATENull()
            Me(Me.tableSalesRecord.LAST_INV_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_PAY_DATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.LAST_PAY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_PAY_DATENull()
            Me(Me.tableSalesRecord.LAST_PAY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_UPDATEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.LAST_UPDATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_UPDATEDNull()
            Me(Me.tableSalesRecord.LAST_UPDATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMBER_REMINDER_DATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.MEMBER_REMINDER_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMBER_REMINDER_DATENull()
            Me(Me.tableSalesRecord.MEMBER_REMINDER_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMBER_RENEWAL_DATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.MEMBER_RENEWAL_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMBER_RENEWAL_DATENull()
            Me(Me.tableSalesRecord.MEMBER_RENEWAL_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMBER_SINCENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.MEMBER_SINCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMBER_SINCENull()
            Me(Me.tableSalesRecord.MEMBER_SINCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMO_OFFSETNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.MEMO_OFFSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMO_OFFSETNull()
            Me(Me.tableSalesRecord.MEMO_OFFSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMO_SIZENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.MEMO_SIZEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMO_SIZENull()
            Me(Me.tableSalesRecord.MEMO_SIZEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMODIFYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.MODIFYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMODIFYNull()
            Me(Me.tableSalesRecord.MODIFYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAMENull()
            Me(Me.tableSalesRecord.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNEXT_CREDIT_REVNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.NEXT_CREDIT_REVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNEXT_CREDIT_REVNull()
            Me(Me.tableSalesRecord.NEXT_CREDIT_REVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNO_OF_HEADERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.NO_OF_HEADERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNO_OF_HEADERNull()
            Me(Me.tableSalesRecord.NO_OF_HEADERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOVERRIDE_PRODUCT_TAXNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.OVERRIDE_PRODUCT_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOVERRIDE_PRODUCT_TAXNull()
            Me(Me.tableSalesRecord.OVERRIDE_PRODUCT_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOVERRIDE_PRODUCT_NOMINALNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.OVERRIDE_PRODUCT_NOMINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOVERRIDE_PRODUCT_NOMINALNull()
            Me(Me.tableSalesRecord.OVERRIDE_PRODUCT_NOMINALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_BFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_BFNull()
            Me(Me.tableSalesRecord.PAYMENT_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_CFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_CFNull()
            Me(Me.tableSalesRecord.PAYMENT_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_DUE_DAYSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_DUE_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_DUE_DAYSNull()
            Me(Me.tableSalesRecord.PAYMENT_DUE_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH1Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH1Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH2Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH3Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH4Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH5Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH6Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH7Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH8Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH9Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH10Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH10Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH11Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PAYMENT_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH12Null()
            Me(Me.tableSalesRecord.PAYMENT_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_LIST_REFNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PRICE_LIST_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_LIST_REFNull()
            Me(Me.tableSalesRecord.PRICE_LIST_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YEARNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PRIOR_YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YEARNull()
            Me(Me.tableSalesRecord.PRIOR_YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIORITY_SUPPLIERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.PRIORITY_SUPPLIERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIORITY_SUPPLIERNull()
            Me(Me.tableSalesRecord.PRIORITY_SUPPLIERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_CREATE_DATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.RECORD_CREATE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_CREATE_DATENull()
            Me(Me.tableSalesRecord.RECORD_CREATE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_DELETEDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.RECORD_DELETEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_DELETEDNull()
            Me(Me.tableSalesRecord.RECORD_DELETEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_MODIFY_DATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn)
        End Function
        
    End Class
    
End Class
