Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_LONGDESCRIPTIONNull()
            Me(Me.tableStockRecord.WEB_LONGDESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_PUBLISHNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_PUBLISHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_PUBLISHNull()
            Me(Me.tableStockRecord.WEB_PUBLISHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_SPECIAL_OFFERNull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.WEB_SPECIAL_OFFERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_SPECIAL_OFFERNull()
            Me(Me.tableStockRecord.WEB_SPECIAL_OFFERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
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
        
    End Class
    
End Class
