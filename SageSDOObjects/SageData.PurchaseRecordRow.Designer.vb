Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PurchaseRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tablePurchaseRecord As PurchaseRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePurchaseRecord = CType(Me.Table,PurchaseRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_MANAGER() As String
            Get
                If Me.IsACCOUNT_MANAGERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_MANAGERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_MANAGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_ON_HOLD() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_ON_HOLDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_ON_HOLD' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_ON_HOLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_OPENED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_OPENEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_OPENED' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_OPENEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_REF() As String
            Get
                Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_REFColumn),String)
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_STATUS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE_CUSTOMER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_CUSTOMERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE_CUSTOMER' in table 'PurchaseRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_CUSTOMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE_DONOR() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_DONORColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE_DONOR' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_DONORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE_MEMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_MEMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_TYPE_MEMBER' in table 'PurchaseRecord' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_MEMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_1() As String
            Get
                If Me.IsADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_2() As String
            Get
                If Me.IsADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_3() As String
            Get
                If Me.IsADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_4() As String
            Get
                If Me.IsADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS_5() As String
            Get
                If Me.IsADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANALYSIS_1() As String
            Get
                If Me.IsANALYSIS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ANALYSIS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ANALYSIS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANALYSIS_2() As String
            Get
                If Me.IsANALYSIS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ANALYSIS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ANALYSIS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANALYSIS_3() As String
            Get
                If Me.IsANALYSIS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.ANALYSIS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.ANALYSIS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AVERAGE_PAY_DAYS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.AVERAGE_PAY_DAYSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVERAGE_PAY_DAYS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.AVERAGE_PAY_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BACS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.BACSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BACS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.BACSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BACS_REFERENCE() As String
            Get
                If Me.IsBACS_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BACS_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BACS_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.BALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BALANCE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.BALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ACCOUNT_NAME() As String
            Get
                If Me.IsBANK_ACCOUNT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ACCOUNT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ACCOUNT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ACCOUNT_NUMBER() As String
            Get
                If Me.IsBANK_ACCOUNT_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ACCOUNT_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ACCOUNT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDITIONAL_REF1() As String
            Get
                If Me.IsBANK_ADDITIONAL_REF1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDITIONAL_REF2() As String
            Get
                If Me.IsBANK_ADDITIONAL_REF2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDITIONAL_REF3() As String
            Get
                If Me.IsBANK_ADDITIONAL_REF3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_1() As String
            Get
                If Me.IsBANK_ADDRESS_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDRESS_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_2() As String
            Get
                If Me.IsBANK_ADDRESS_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDRESS_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_3() As String
            Get
                If Me.IsBANK_ADDRESS_3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDRESS_3Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDRESS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_4() As String
            Get
                If Me.IsBANK_ADDRESS_4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDRESS_4Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDRESS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ADDRESS_5() As String
            Get
                If Me.IsBANK_ADDRESS_5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ADDRESS_5Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ADDRESS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_BICSWIFT() As String
            Get
                If Me.IsBANK_BICSWIFTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_BICSWIFTColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_BICSWIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_IBAN() As String
            Get
                If Me.IsBANK_IBANNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_IBANColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_IBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_NAME() As String
            Get
                If Me.IsBANK_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_ROLL_NUMBER() As String
            Get
                If Me.IsBANK_ROLL_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_ROLL_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_ROLL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_SORT_CODE() As String
            Get
                If Me.IsBANK_SORT_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BANK_SORT_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BANK_SORT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUILD_SOCIETY_REF() As String
            Get
                If Me.IsBUILD_SOCIETY_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.BUILD_SOCIETY_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.BUILD_SOCIETY_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUILDING_SOCIETY() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.BUILDING_SOCIETYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUILDING_SOCIETY' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.BUILDING_SOCIETYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAN_APPLY_CHARGES() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.CAN_APPLY_CHARGESColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAN_APPLY_CHARGES' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.CAN_APPLY_CHARGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTACT_NAME() As String
            Get
                If Me.IsCONTACT_NAMENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.CONTACT_NAMEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.CONTACT_NAMEColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NEXT_CREDIT_REV() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.NEXT_CREDIT_REVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_CREDIT_REV' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.NEXT_CREDIT_REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO_OF_HEADER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.NO_OF_HEADERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_OF_HEADER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.NO_OF_HEADERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERRIDE_PRODUCT_NOMINAL() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_NOMINALColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERRIDE_PRODUCT_NOMINAL' in table 'PurchaseRecord' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_NOMINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERRIDE_PRODUCT_TAX() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_TAXColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERRIDE_PRODUCT_TAX' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_BF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_CF' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_DUE_DAYS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH1' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH10' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH11' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH12' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH2' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH3' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH4' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH5' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH6' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH7' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH8' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PAYMENT_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_MTH9' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PAYMENT_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_LIST_REF() As String
            Get
                If Me.IsPRICE_LIST_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.PRICE_LIST_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.PRICE_LIST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIOR_YEAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PRIOR_YEARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIOR_YEAR' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PRIOR_YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIORITY_SUPPLIER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.PRIORITY_SUPPLIERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIORITY_SUPPLIER' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.PRIORITY_SUPPLIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_CREATE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.RECORD_CREATE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_CREATE_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.RECORD_CREATE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_DELETED() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.RECORD_DELETEDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_DELETED' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.RECORD_DELETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECORD_MODIFY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.RECORD_MODIFY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECORD_MODIFY_DATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.RECORD_MODIFY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_REP() As String
            Get
                If Me.IsSALES_REPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.SALES_REPColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.SALES_REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_INVOICES_ELECTRONICALLY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SEND_INVOICES_ELECTRONICALLYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_INVOICES_ELECTRONICALLY' in table 'PurchaseRecord' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SEND_INVOICES_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_LETTERS_ELECTRONICALLY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SEND_LETTERS_ELECTRONICALLYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_LETTERS_ELECTRONICALLY' in table 'PurchaseRecord' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SEND_LETTERS_ELECTRONICALLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SETTLEMENT_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DISC_RATE' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SETTLEMENT_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLEMENT_DUE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.SETTLEMENT_DUE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLEMENT_DUE_DAYS' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.SETTLEMENT_DUE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE() As String
            Get
                If Me.IsTELEPHONENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TELEPHONEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TELEPHONE_2() As String
            Get
                If Me.IsTELEPHONE_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TELEPHONE_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TELEPHONE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS() As String
            Get
                If Me.IsTERMSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TERMSColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TERMS_AGREED_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.TERMS_AGREED_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS_AGREED_FLAG' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.TERMS_AGREED_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRADE_CONTACT() As String
            Get
                If Me.IsTRADE_CONTACTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.TRADE_CONTACTColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.TRADE_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_MTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.TURNOVER_MTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_MTD' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.TURNOVER_MTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TURNOVER_YTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseRecord.TURNOVER_YTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURNOVER_YTD' in table 'PurchaseRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseRecord.TURNOVER_YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT_REG_NUMBER() As String
            Get
                If Me.IsVAT_REG_NUMBERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.VAT_REG_NUMBERColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.VAT_REG_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WWW() As String
            Get
                If Me.IsWWWNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePurchaseRecord.WWWColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePurchaseRecord.WWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_MANAGERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_MANAGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_MANAGERNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_MANAGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_ON_HOLDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_ON_HOLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_ON_HOLDNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_ON_HOLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_OPENEDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_OPENEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_OPENEDNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_OPENEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_STATUSNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_STATUSNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPENull()
            Me(Me.tablePurchaseRecord.ACCOUNT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_CUSTOMERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_TYPE_CUSTOMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_CUSTOMERNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_CUSTOMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_DONORNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_TYPE_DONORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_DONORNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_DONORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPE_MEMBERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ACCOUNT_TYPE_MEMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPE_MEMBERNull()
            Me(Me.tablePurchaseRecord.ACCOUNT_TYPE_MEMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_1Null()
            Me(Me.tablePurchaseRecord.ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_2Null()
            Me(Me.tablePurchaseRecord.ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_3Null()
            Me(Me.tablePurchaseRecord.ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_4Null()
            Me(Me.tablePurchaseRecord.ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS_5Null()
            Me(Me.tablePurchaseRecord.ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANALYSIS_1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ANALYSIS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANALYSIS_1Null()
            Me(Me.tablePurchaseRecord.ANALYSIS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANALYSIS_2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ANALYSIS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANALYSIS_2Null()
            Me(Me.tablePurchaseRecord.ANALYSIS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANALYSIS_3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.ANALYSIS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANALYSIS_3Null()
            Me(Me.tablePurchaseRecord.ANALYSIS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAVERAGE_PAY_DAYSNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.AVERAGE_PAY_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAVERAGE_PAY_DAYSNull()
            Me(Me.tablePurchaseRecord.AVERAGE_PAY_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBACSNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BACSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBACSNull()
            Me(Me.tablePurchaseRecord.BACSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBACS_REFERENCENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BACS_REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBACS_REFERENCENull()
            Me(Me.tablePurchaseRecord.BACS_REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBALANCENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBALANCENull()
            Me(Me.tablePurchaseRecord.BALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ACCOUNT_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ACCOUNT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ACCOUNT_NAMENull()
            Me(Me.tablePurchaseRecord.BANK_ACCOUNT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ACCOUNT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ACCOUNT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ACCOUNT_NUMBERNull()
            Me(Me.tablePurchaseRecord.BANK_ACCOUNT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDITIONAL_REF1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDITIONAL_REF1Null()
            Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDITIONAL_REF2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDITIONAL_REF2Null()
            Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDITIONAL_REF3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDITIONAL_REF3Null()
            Me(Me.tablePurchaseRecord.BANK_ADDITIONAL_REF3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_1Null()
            Me(Me.tablePurchaseRecord.BANK_ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_2Null()
            Me(Me.tablePurchaseRecord.BANK_ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_3Null()
            Me(Me.tablePurchaseRecord.BANK_ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_4Null()
            Me(Me.tablePurchaseRecord.BANK_ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ADDRESS_5Null()
            Me(Me.tablePurchaseRecord.BANK_ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_BICSWIFTNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_BICSWIFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_BICSWIFTNull()
            Me(Me.tablePurchaseRecord.BANK_BICSWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_IBANNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_IBANNull()
            Me(Me.tablePurchaseRecord.BANK_IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_NAMENull()
            Me(Me.tablePurchaseRecord.BANK_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_ROLL_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_ROLL_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_ROLL_NUMBERNull()
            Me(Me.tablePurchaseRecord.BANK_ROLL_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_SORT_CODENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BANK_SORT_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_SORT_CODENull()
            Me(Me.tablePurchaseRecord.BANK_SORT_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUILD_SOCIETY_REFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BUILD_SOCIETY_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUILD_SOCIETY_REFNull()
            Me(Me.tablePurchaseRecord.BUILD_SOCIETY_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUILDING_SOCIETYNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.BUILDING_SOCIETYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUILDING_SOCIETYNull()
            Me(Me.tablePurchaseRecord.BUILDING_SOCIETYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCAN_APPLY_CHARGESNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CAN_APPLY_CHARGESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCAN_APPLY_CHARGESNull()
            Me(Me.tablePurchaseRecord.CAN_APPLY_CHARGESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONTACT_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CONTACT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONTACT_NAMENull()
            Me(Me.tablePurchaseRecord.CONTACT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_CODENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.COUNTRY_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_CODENull()
            Me(Me.tablePurchaseRecord.COUNTRY_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_APP_RECEIVEDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_APP_RECEIVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_APP_RECEIVEDNull()
            Me(Me.tablePurchaseRecord.CREDIT_APP_RECEIVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_APPLIED_FORNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_APPLIED_FORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_APPLIED_FORNull()
            Me(Me.tablePurchaseRecord.CREDIT_APPLIED_FORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_BFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_BFNull()
            Me(Me.tablePurchaseRecord.CREDIT_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_BUREAUNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_BUREAUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_BUREAUNull()
            Me(Me.tablePurchaseRecord.CREDIT_BUREAUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_CARD_NONull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_CARD_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_CARD_NONull()
            Me(Me.tablePurchaseRecord.CREDIT_CARD_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_CFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_CFNull()
            Me(Me.tablePurchaseRecord.CREDIT_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_LIMITNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_LIMITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_LIMITNull()
            Me(Me.tablePurchaseRecord.CREDIT_LIMITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH1Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH10Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH10Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH11Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH11Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH12Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH12Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH2Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH3Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH4Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH4Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH5Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH5Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH6Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH6Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH7Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH7Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH8Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH8Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_MTH9Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_MTH9Null()
            Me(Me.tablePurchaseRecord.CREDIT_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_POSITIONNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_POSITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_POSITIONNull()
            Me(Me.tablePurchaseRecord.CREDIT_POSITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREDIT_REFERENCENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CREDIT_REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREDIT_REFERENCENull()
            Me(Me.tablePurchaseRecord.CREDIT_REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCURRENCYNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.CURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCURRENCYNull()
            Me(Me.tablePurchaseRecord.CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDATE_CREDIT_APP_RECEIVEDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DATE_CREDIT_APP_RECEIVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDATE_CREDIT_APP_RECEIVEDNull()
            Me(Me.tablePurchaseRecord.DATE_CREDIT_APP_RECEIVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDECLARATION_VALID_FROMNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DECLARATION_VALID_FROMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDECLARATION_VALID_FROMNull()
            Me(Me.tablePurchaseRecord.DECLARATION_VALID_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEF_NOM_CODENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEF_NOM_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEF_NOM_CODENull()
            Me(Me.tablePurchaseRecord.DEF_NOM_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEF_TAX_CODENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEF_TAX_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEF_TAX_CODENull()
            Me(Me.tablePurchaseRecord.DEF_TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_ADDRESS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_1Null()
            Me(Me.tablePurchaseRecord.DEL_ADDRESS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_ADDRESS_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_2Null()
            Me(Me.tablePurchaseRecord.DEL_ADDRESS_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_ADDRESS_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_3Null()
            Me(Me.tablePurchaseRecord.DEL_ADDRESS_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_4Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_ADDRESS_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_4Null()
            Me(Me.tablePurchaseRecord.DEL_ADDRESS_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_ADDRESS_5Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_ADDRESS_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_ADDRESS_5Null()
            Me(Me.tablePurchaseRecord.DEL_ADDRESS_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_CONTACT_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_CONTACT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_CONTACT_NAMENull()
            Me(Me.tablePurchaseRecord.DEL_CONTACT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_FAXNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_FAXNull()
            Me(Me.tablePurchaseRecord.DEL_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_NAMENull()
            Me(Me.tablePurchaseRecord.DEL_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEL_TELEPHONENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEL_TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEL_TELEPHONENull()
            Me(Me.tablePurchaseRecord.DEL_TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELETED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DELETED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELETED_FLAGNull()
            Me(Me.tablePurchaseRecord.DELETED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DEPT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPT_NUMBERNull()
            Me(Me.tablePurchaseRecord.DEPT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_RATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DISCOUNT_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_RATENull()
            Me(Me.tablePurchaseRecord.DISCOUNT_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DISCOUNT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_TYPENull()
            Me(Me.tablePurchaseRecord.DISCOUNT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDUNS_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.DUNS_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDUNS_NUMBERNull()
            Me(Me.tablePurchaseRecord.DUNS_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsE_MAILNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.E_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetE_MAILNull()
            Me(Me.tablePurchaseRecord.E_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEC_CODENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.EC_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEC_CODENull()
            Me(Me.tablePurchaseRecord.EC_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXTERNAL_USAGENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.EXTERNAL_USAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXTERNAL_USAGENull()
            Me(Me.tablePurchaseRecord.EXTERNAL_USAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFAXNull()
            Me(Me.tablePurchaseRecord.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_HEADERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.FIRST_HEADERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_HEADERNull()
            Me(Me.tablePurchaseRecord.FIRST_HEADERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_INVOICENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.FIRST_INVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_INVOICENull()
            Me(Me.tablePurchaseRecord.FIRST_INVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGIFT_AID_ENABLEDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.GIFT_AID_ENABLEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGIFT_AID_ENABLEDNull()
            Me(Me.tablePurchaseRecord.GIFT_AID_ENABLEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHOLD_MAILNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.HOLD_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHOLD_MAILNull()
            Me(Me.tablePurchaseRecord.HOLD_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINACTIVENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INACTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINACTIVENull()
            Me(Me.tablePurchaseRecord.INACTIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_BFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_BFNull()
            Me(Me.tablePurchaseRecord.INVOICE_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_CFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_CFNull()
            Me(Me.tablePurchaseRecord.INVOICE_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH1Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH10Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH10Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH11Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH11Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH12Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH12Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH2Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH3Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH4Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH4Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH5Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH5Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH6Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH6Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH7Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH7Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH8Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH8Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_MTH9Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.INVOICE_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_MTH9Null()
            Me(Me.tablePurchaseRecord.INVOICE_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_CREDIT_REVNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.LAST_CREDIT_REVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_CREDIT_REVNull()
            Me(Me.tablePurchaseRecord.LAST_CREDIT_REVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_HEADERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.LAST_HEADERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_HEADERNull()
            Me(Me.tablePurchaseRecord.LAST_HEADERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_INV_DATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.LAST_INV_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_INV_DATENull()
            Me(Me.tablePurchaseRecord.LAST_INV_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_PAY_DATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.LAST_PAY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_PAY_DATENull()
            Me(Me.tablePurchaseRecord.LAST_PAY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAST_UPDATEDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.LAST_UPDATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAST_UPDATEDNull()
            Me(Me.tablePurchaseRecord.LAST_UPDATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMBER_REMINDER_DATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.MEMBER_REMINDER_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMBER_REMINDER_DATENull()
            Me(Me.tablePurchaseRecord.MEMBER_REMINDER_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMBER_RENEWAL_DATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.MEMBER_RENEWAL_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMBER_RENEWAL_DATENull()
            Me(Me.tablePurchaseRecord.MEMBER_RENEWAL_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMBER_SINCETNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.MEMBER_SINCETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMBER_SINCETNull()
            Me(Me.tablePurchaseRecord.MEMBER_SINCETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMO_OFFSETNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.MEMO_OFFSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMO_OFFSETNull()
            Me(Me.tablePurchaseRecord.MEMO_OFFSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMEMO_SIZENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.MEMO_SIZEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMEMO_SIZENull()
            Me(Me.tablePurchaseRecord.MEMO_SIZEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMODIFYNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.MODIFYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMODIFYNull()
            Me(Me.tablePurchaseRecord.MODIFYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAMENull()
            Me(Me.tablePurchaseRecord.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNEXT_CREDIT_REVNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.NEXT_CREDIT_REVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNEXT_CREDIT_REVNull()
            Me(Me.tablePurchaseRecord.NEXT_CREDIT_REVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNO_OF_HEADERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.NO_OF_HEADERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNO_OF_HEADERNull()
            Me(Me.tablePurchaseRecord.NO_OF_HEADERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOVERRIDE_PRODUCT_NOMINALNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_NOMINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOVERRIDE_PRODUCT_NOMINALNull()
            Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_NOMINALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOVERRIDE_PRODUCT_TAXNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOVERRIDE_PRODUCT_TAXNull()
            Me(Me.tablePurchaseRecord.OVERRIDE_PRODUCT_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_BFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_BFNull()
            Me(Me.tablePurchaseRecord.PAYMENT_BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_CFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_CFNull()
            Me(Me.tablePurchaseRecord.PAYMENT_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_DUE_DAYSNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_DUE_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_DUE_DAYSNull()
            Me(Me.tablePurchaseRecord.PAYMENT_DUE_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH1Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH1Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH10Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH10Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH11Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH11Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH12Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH12Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH2Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH3Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH3Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH4Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH4Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH5Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH5Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH6Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH6Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH7Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH7Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH8Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH8Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAYMENT_MTH9Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PAYMENT_MTH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAYMENT_MTH9Null()
            Me(Me.tablePurchaseRecord.PAYMENT_MTH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_LIST_REFNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PRICE_LIST_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_LIST_REFNull()
            Me(Me.tablePurchaseRecord.PRICE_LIST_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YEARNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PRIOR_YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YEARNull()
            Me(Me.tablePurchaseRecord.PRIOR_YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIORITY_SUPPLIERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.PRIORITY_SUPPLIERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIORITY_SUPPLIERNull()
            Me(Me.tablePurchaseRecord.PRIORITY_SUPPLIERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_CREATE_DATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.RECORD_CREATE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_CREATE_DATENull()
            Me(Me.tablePurchaseRecord.RECORD_CREATE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_DELETEDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.RECORD_DELETEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_DELETEDNull()
            Me(Me.tablePurchaseRecord.RECORD_DELETEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECORD_MODIFY_DATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.RECORD_MODIFY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_MODIFY_DATENull()
            Me(Me.tablePurchaseRecord.RECORD_MODIFY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_REPNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.SALES_REPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_REPNull()
            Me(Me.tablePurchaseRecord.SALES_REPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_INVOICES_ELECTRONICALLYNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.SEND_INVOICES_ELECTRONICALLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_INVOICES_ELECTRONICALLYNull()
            Me(Me.tablePurchaseRecord.SEND_INVOICES_ELECTRONICALLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_LETTERS_ELECTRONICALLYNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.SEND_LETTERS_ELECTRONICALLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_LETTERS_ELECTRONICALLYNull()
            Me(Me.tablePurchaseRecord.SEND_LETTERS_ELECTRONICALLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DISC_RATENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.SETTLEMENT_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DISC_RATENull()
            Me(Me.tablePurchaseRecord.SETTLEMENT_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DUE_DAYSNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.SETTLEMENT_DUE_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DUE_DAYSNull()
            Me(Me.tablePurchaseRecord.SETTLEMENT_DUE_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTELEPHONENull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTELEPHONENull()
            Me(Me.tablePurchaseRecord.TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTELEPHONE_2Null() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TELEPHONE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTELEPHONE_2Null()
            Me(Me.tablePurchaseRecord.TELEPHONE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTERMSNull()
            Me(Me.tablePurchaseRecord.TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTERMS_AGREED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TERMS_AGREED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTERMS_AGREED_FLAGNull()
            Me(Me.tablePurchaseRecord.TERMS_AGREED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTRADE_CONTACTNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TRADE_CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTRADE_CONTACTNull()
            Me(Me.tablePurchaseRecord.TRADE_CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTURNOVER_MTDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TURNOVER_MTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTURNOVER_MTDNull()
            Me(Me.tablePurchaseRecord.TURNOVER_MTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTURNOVER_YTDNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.TURNOVER_YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTURNOVER_YTDNull()
            Me(Me.tablePurchaseRecord.TURNOVER_YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVAT_REG_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.VAT_REG_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVAT_REG_NUMBERNull()
            Me(Me.tablePurchaseRecord.VAT_REG_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWWWNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseRecord.WWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWWWNull()
            Me(Me.tablePurchaseRecord.WWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetPopRecordRows() As PopRecordRow()
            If (Me.Table.ChildRelations("FK_PurchaseRecord_PopRecord") Is Nothing) Then
                Return New PopRecordRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PurchaseRecord_PopRecord")),PopRecordRow())
            End If
        End Function
    End Class
    
End Class
