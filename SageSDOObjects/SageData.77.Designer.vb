Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet

    Partial Public Class SopItemRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNETVALUE_DISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.NETVALUE_DISCOUNTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNETVALUE_DISCOUNTNull()
            Me(Me.tableSopItem.NETVALUE_DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNETVALUE_DISCOUNT_ALLOCATEDNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.NETVALUE_DISCOUNT_ALLOCATEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNETVALUE_DISCOUNT_ALLOCATEDNull()
            Me(Me.tableSopItem.NETVALUE_DISCOUNT_ALLOCATEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNEXT_ITEMNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.NEXT_ITEMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNEXT_ITEMNull()
            Me(Me.tableSopItem.NEXT_ITEMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNOMINAL_CODENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.NOMINAL_CODEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNOMINAL_CODENull()
            Me(Me.tableSopItem.NOMINAL_CODEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsOFFSETNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.OFFSETColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetOFFSETNull()
            Me(Me.tableSopItem.OFFSETColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsPREV_ITEMNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.PREV_ITEMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetPREV_ITEMNull()
            Me(Me.tableSopItem.PREV_ITEMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsPROJECT_IDNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.PROJECT_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetPROJECT_IDNull()
            Me(Me.tableSopItem.PROJECT_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsQTY_ALLOCATEDNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.QTY_ALLOCATEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetQTY_ALLOCATEDNull()
            Me(Me.tableSopItem.QTY_ALLOCATEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsQTY_DELIVEREDNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.QTY_DELIVEREDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetQTY_DELIVEREDNull()
            Me(Me.tableSopItem.QTY_DELIVEREDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsQTY_DESPATCHNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.QTY_DESPATCHColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetQTY_DESPATCHNull()
            Me(Me.tableSopItem.QTY_DESPATCHColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsQTY_INTRASTAT_CONFIRMEDNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.QTY_INTRASTAT_CONFIRMEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetQTY_INTRASTAT_CONFIRMEDNull()
            Me(Me.tableSopItem.QTY_INTRASTAT_CONFIRMEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsQTY_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.QTY_ORDERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetQTY_ORDERNull()
            Me(Me.tableSopItem.QTY_ORDERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSERVICE_FILENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.SERVICE_FILEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSERVICE_FILENull()
            Me(Me.tableSopItem.SERVICE_FILEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSERVICE_FILE_SIZENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.SERVICE_FILE_SIZEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSERVICE_FILE_SIZENull()
            Me(Me.tableSopItem.SERVICE_FILE_SIZEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSERVICE_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.SERVICE_FLAGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSERVICE_FLAGNull()
            Me(Me.tableSopItem.SERVICE_FLAGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSERVICE_ITEM_LINESNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.SERVICE_ITEM_LINESColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSERVICE_ITEM_LINESNull()
            Me(Me.tableSopItem.SERVICE_ITEM_LINESColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSTOCK_CODENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.STOCK_CODEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSTOCK_CODENull()
            Me(Me.tableSopItem.STOCK_CODEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsTAX_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.TAX_AMOUNTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetTAX_AMOUNTNull()
            Me(Me.tableSopItem.TAX_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsTAX_CODENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.TAX_CODEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetTAX_CODENull()
            Me(Me.tableSopItem.TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsTAX_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.TAX_FLAGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetTAX_FLAGNull()
            Me(Me.tableSopItem.TAX_FLAGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsTAX_RATENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.TAX_RATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetTAX_RATENull()
            Me(Me.tableSopItem.TAX_RATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsTEXTNull() As Boolean
            Return Me.IsNull(Me.tableSopItem.TEXTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetTEXTNull()
            Me(Me.tableSopItem.TEXTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsUNIT_OF_SALENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.UNIT_OF_SALEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetUNIT_OF_SALENull()
            Me(Me.tableSopItem.UNIT_OF_SALEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsUNIT_PRICENull() As Boolean
            Return Me.IsNull(Me.tableSopItem.UNIT_PRICEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetUNIT_PRICENull()
            Me(Me.tableSopItem.UNIT_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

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
    End Class

End Class
