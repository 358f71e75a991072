Partial Public Class SageData
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvoiceItemRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BASE_NET() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.BASE_NETColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_NET' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.BASE_NETColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BASE_NETVALUE_DISCOUNT() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.BASE_NETVALUE_DISCOUNTColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_NETVALUE_DISCOUNT' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.BASE_NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BASE_TAX() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.BASE_TAXColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TAX' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.BASE_TAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property COMMENT_1() As String
            Get
                If Me.IsCOMMENT_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.COMMENT_1Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.COMMENT_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property COMMENT_2() As String
            Get
                If Me.IsCOMMENT_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.COMMENT_2Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.COMMENT_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property COST_CODE_ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.COST_CODE_IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_CODE_ID' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.COST_CODE_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DELIVERY_DATE() As Date
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.DELIVERY_DATEColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_DATE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableInvoiceItem.DELIVERY_DATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DEPT_NUMBER() As Short
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.DEPT_NUMBERColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT_NUMBER' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableInvoiceItem.DEPT_NUMBERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DESCRIPTION() As String
            Get
                If Me.IsDESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.DESCRIPTIONColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.DESCRIPTIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DISCOUNT_AMOUNT() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.DISCOUNT_AMOUNTColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_AMOUNT' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.DISCOUNT_AMOUNTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DISCOUNT_RATE() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.DISCOUNT_RATEColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_RATE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.DISCOUNT_RATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EXT_ORDER_LINE_REF() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.EXT_ORDER_LINE_REFColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXT_ORDER_LINE_REF' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.EXT_ORDER_LINE_REFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EXT_ORDER_REF() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.EXT_ORDER_REFColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXT_ORDER_REF' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.EXT_ORDER_REFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FULL_NET_AMOUNT() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.FULL_NET_AMOUNTColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FULL_NET_AMOUNT' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.FULL_NET_AMOUNTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FUND_NUMBER() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.FUND_NUMBERColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FUND_NUMBER' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.FUND_NUMBERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property INVOICE_NUMBER() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.INVOICE_NUMBERColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_NUMBER' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.INVOICE_NUMBERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ITEM_NUMBER() As Short
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.ITEM_NUMBERColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NUMBER' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableInvoiceItem.ITEM_NUMBERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ITEMID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.ITEMIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMID' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.ITEMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property JOB_REFERENCE() As String
            Get
                If Me.IsJOB_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.JOB_REFERENCEColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.JOB_REFERENCEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NET_AMOUNT() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.NET_AMOUNTColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NET_AMOUNT' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.NET_AMOUNTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NETVALUE_DISCOUNT() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.NETVALUE_DISCOUNTColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETVALUE_DISCOUNT' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.NETVALUE_DISCOUNTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NEXT_ITEM() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.NEXT_ITEMColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_ITEM' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.NEXT_ITEMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NOMINAL_CODE() As String
            Get
                If Me.IsNOMINAL_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.NOMINAL_CODEColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.NOMINAL_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OFFSET() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.OFFSETColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFSET' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.OFFSETColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PREV_ITEM() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.PREV_ITEMColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREV_ITEM' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.PREV_ITEMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PROJECT_ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.PROJECT_IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECT_ID' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.PROJECT_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QTY_ALLOCATED() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.QTY_ALLOCATEDColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_ALLOCATED' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.QTY_ALLOCATEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QTY_DELIVERED() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.QTY_DELIVEREDColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_DELIVERED' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.QTY_DELIVEREDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QTY_DESPATCH() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.QTY_DESPATCHColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_DESPATCH' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.QTY_DESPATCHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QTY_INTRASTAT_CONFIRMED() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.QTY_INTRASTAT_CONFIRMEDColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_INTRASTAT_CONFIRMED' in table 'InvoiceItem' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.QTY_INTRASTAT_CONFIRMEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QTY_ORDER() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.QTY_ORDERColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_ORDER' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.QTY_ORDERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SERVICE_FILE() As String
            Get
                If Me.IsSERVICE_FILENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.SERVICE_FILEColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.SERVICE_FILEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SERVICE_FILE_SIZE() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.SERVICE_FILE_SIZEColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVICE_FILE_SIZE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.SERVICE_FILE_SIZEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SERVICE_FLAG() As Byte
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.SERVICE_FLAGColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVICE_FLAG' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableInvoiceItem.SERVICE_FLAGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SERVICE_ITEM_LINES() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.SERVICE_ITEM_LINESColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVICE_ITEM_LINES' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInvoiceItem.SERVICE_ITEM_LINESColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property STOCK_CODE() As String
            Get
                If Me.IsSTOCK_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.STOCK_CODEColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableInvoiceItem.STOCK_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TAX_AMOUNT() As Double
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.TAX_AMOUNTColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMOUNT' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableInvoiceItem.TAX_AMOUNTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TAX_CODE() As Short
            Get
                Try
                    Return CType(Me(Me.tableInvoiceItem.TAX_CODEColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableInvoiceItem.TAX_CODEColumn) = value
            End Set
        End Property

    End Class

End Class
