Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvoiceItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceItem As InvoiceItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceItem = CType(Me.Table,InvoiceItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADD_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItem.ADD_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADD_DISC_RATE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItem.ADD_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_FULL_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItem.BASE_FULL_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_FULL_NET' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItem.BASE_FULL_NETColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAX_FLAG() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItem.TAX_FLAGColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_FLAG' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItem.TAX_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAX_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItem.TAX_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_RATE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItem.TAX_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEXT() As String
            Get
                If Me.IsTEXTNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.TEXTColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceItem.TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNIT_OF_SALE() As String
            Get
                If Me.IsUNIT_OF_SALENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInvoiceItem.UNIT_OF_SALEColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInvoiceItem.UNIT_OF_SALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNIT_PRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItem.UNIT_PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_PRICE' in table 'InvoiceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItem.UNIT_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvoiceRecordRow() As InvoiceRecordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InvoiceRecord_InvoiceItem")),InvoiceRecordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InvoiceRecord_InvoiceItem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADD_DISC_RATENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.ADD_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADD_DISC_RATENull()
            Me(Me.tableInvoiceItem.ADD_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_FULL_NETNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.BASE_FULL_NETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_FULL_NETNull()
            Me(Me.tableInvoiceItem.BASE_FULL_NETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_NETNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.BASE_NETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_NETNull()
            Me(Me.tableInvoiceItem.BASE_NETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_NETVALUE_DISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.BASE_NETVALUE_DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_NETVALUE_DISCOUNTNull()
            Me(Me.tableInvoiceItem.BASE_NETVALUE_DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBASE_TAXNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.BASE_TAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBASE_TAXNull()
            Me(Me.tableInvoiceItem.BASE_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMMENT_1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.COMMENT_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMMENT_1Null()
            Me(Me.tableInvoiceItem.COMMENT_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMMENT_2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.COMMENT_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMMENT_2Null()
            Me(Me.tableInvoiceItem.COMMENT_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOST_CODE_IDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.COST_CODE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOST_CODE_IDNull()
            Me(Me.tableInvoiceItem.COST_CODE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELIVERY_DATENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.DELIVERY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELIVERY_DATENull()
            Me(Me.tableInvoiceItem.DELIVERY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPT_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.DEPT_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPT_NUMBERNull()
            Me(Me.tableInvoiceItem.DEPT_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableInvoiceItem.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.DISCOUNT_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_AMOUNTNull()
            Me(Me.tableInvoiceItem.DISCOUNT_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_RATENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.DISCOUNT_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_RATENull()
            Me(Me.tableInvoiceItem.DISCOUNT_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXT_ORDER_LINE_REFNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.EXT_ORDER_LINE_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXT_ORDER_LINE_REFNull()
            Me(Me.tableInvoiceItem.EXT_ORDER_LINE_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXT_ORDER_REFNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.EXT_ORDER_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXT_ORDER_REFNull()
            Me(Me.tableInvoiceItem.EXT_ORDER_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFULL_NET_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.FULL_NET_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFULL_NET_AMOUNTNull()
            Me(Me.tableInvoiceItem.FULL_NET_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFUND_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.FUND_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFUND_NUMBERNull()
            Me(Me.tableInvoiceItem.FUND_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.INVOICE_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_NUMBERNull()
            Me(Me.tableInvoiceItem.INVOICE_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEM_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.ITEM_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEM_NUMBERNull()
            Me(Me.tableInvoiceItem.ITEM_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsITEMIDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.ITEMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetITEMIDNull()
            Me(Me.tableInvoiceItem.ITEMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJOB_REFERENCENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.JOB_REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJOB_REFERENCENull()
            Me(Me.tableInvoiceItem.JOB_REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNET_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.NET_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNET_AMOUNTNull()
            Me(Me.tableInvoiceItem.NET_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNETVALUE_DISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.NETVALUE_DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNETVALUE_DISCOUNTNull()
            Me(Me.tableInvoiceItem.NETVALUE_DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNEXT_ITEMNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.NEXT_ITEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNEXT_ITEMNull()
            Me(Me.tableInvoiceItem.NEXT_ITEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNOMINAL_CODENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.NOMINAL_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNOMINAL_CODENull()
            Me(Me.tableInvoiceItem.NOMINAL_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOFFSETNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.OFFSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOFFSETNull()
            Me(Me.tableInvoiceItem.OFFSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPREV_ITEMNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.PREV_ITEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPREV_ITEMNull()
            Me(Me.tableInvoiceItem.PREV_ITEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJECT_IDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.PROJECT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJECT_IDNull()
            Me(Me.tableInvoiceItem.PROJECT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_ALLOCATEDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.QTY_ALLOCATEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_ALLOCATEDNull()
            Me(Me.tableInvoiceItem.QTY_ALLOCATEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_DELIVEREDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.QTY_DELIVEREDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_DELIVEREDNull()
            Me(Me.tableInvoiceItem.QTY_DELIVEREDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_DESPATCHNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.QTY_DESPATCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_DESPATCHNull()
            Me(Me.tableInvoiceItem.QTY_DESPATCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_INTRASTAT_CONFIRMEDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.QTY_INTRASTAT_CONFIRMEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_INTRASTAT_CONFIRMEDNull()
            Me(Me.tableInvoiceItem.QTY_INTRASTAT_CONFIRMEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.QTY_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_ORDERNull()
            Me(Me.tableInvoiceItem.QTY_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSERVICE_FILENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.SERVICE_FILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERVICE_FILENull()
            Me(Me.tableInvoiceItem.SERVICE_FILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSERVICE_FILE_SIZENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.SERVICE_FILE_SIZEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERVICE_FILE_SIZENull()
            Me(Me.tableInvoiceItem.SERVICE_FILE_SIZEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSERVICE_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.SERVICE_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERVICE_FLAGNull()
            Me(Me.tableInvoiceItem.SERVICE_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSERVICE_ITEM_LINESNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.SERVICE_ITEM_LINESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERVICE_ITEM_LINESNull()
            Me(Me.tableInvoiceItem.SERVICE_ITEM_LINESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTOCK_CODENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.STOCK_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTOCK_CODENull()
            Me(Me.tableInvoiceItem.STOCK_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_AMOUNTNull()
            Me(Me.tableInvoiceItem.TAX_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_CODENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_CODENull()
            Me(Me.tableInvoiceItem.TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_FLAGNull()
            Me(Me.tableInvoiceItem.TAX_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTAX_RATENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TAX_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTAX_RATENull()
            Me(Me.tableInvoiceItem.TAX_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTEXTNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTEXTNull()
            Me(Me.tableInvoiceItem.TEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNIT_OF_SALENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.UNIT_OF_SALEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNIT_OF_SALENull()
            Me(Me.tableInvoiceItem.UNIT_OF_SALEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNIT_PRICENull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItem.UNIT_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNIT_PRICENull()
            Me(Me.tableInvoiceItem.UNIT_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
