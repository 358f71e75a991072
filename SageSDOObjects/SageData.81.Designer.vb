Option Strict Off
Option Explicit On

Imports System

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PopItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePopItem = CType(Me.Table,PopItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADD_DISC_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.ADD_DISC_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADD_DISC_RATE' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.ADD_DISC_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_FULL_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.BASE_FULL_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_FULL_NET' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.BASE_FULL_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_NET() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.BASE_NETColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_NET' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.BASE_NETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BASE_TAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.BASE_TAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASE_TAX' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.BASE_TAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMENT_1() As String
            Get
                If Me.IsCOMMENT_1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.COMMENT_1Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.COMMENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMENT_2() As String
            Get
                If Me.IsCOMMENT_2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.COMMENT_2Column),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.COMMENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COST_CODE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.COST_CODE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COST_CODE_ID' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.COST_CODE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.DELIVERY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_DATE' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.DELIVERY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPT_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.DEPT_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT_NUMBER' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.DEPT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESCRIPTION() As String
            Get
                If Me.IsDESCRIPTIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.DESCRIPTIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.DISCOUNT_AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_AMOUNT' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.DISCOUNT_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.DISCOUNT_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT_RATE' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.DISCOUNT_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.DUE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUE_DATE' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.DUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXT_ORDER_LINE_REF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.EXT_ORDER_LINE_REFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXT_ORDER_LINE_REF' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.EXT_ORDER_LINE_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXT_ORDER_REF() As String
            Get
                If Me.IsEXT_ORDER_REFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.EXT_ORDER_REFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.EXT_ORDER_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FULL_NET_AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.FULL_NET_AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FULL_NET_AMOUNT' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.FULL_NET_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FUND_NUMBER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.FUND_NUMBERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FUND_NUMBER' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.FUND_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_NUMBER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.INVOICE_NUMBERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_NUMBER' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.INVOICE_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEM_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.ITEM_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NUMBER' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.ITEM_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITEMID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.ITEMIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMID' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.ITEMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JOB_REFERENCE() As String
            Get
                If Me.IsJOB_REFERENCENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.JOB_REFERENCEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.JOB_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NET_AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.NET_AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NET_AMOUNT' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.NET_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NEXT_ITEM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.NEXT_ITEMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_ITEM' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.NEXT_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOMINAL_CODE() As String
            Get
                If Me.IsNOMINAL_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.NOMINAL_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.NOMINAL_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OFFSET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.OFFSETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFFSET' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.OFFSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PREV_ITEM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.PREV_ITEMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREV_ITEM' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.PREV_ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJECT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.PROJECT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECT_ID' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.PROJECT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_ALLOCATED() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.QTY_ALLOCATEDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_ALLOCATED' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.QTY_ALLOCATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_DELIVERED() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.QTY_DELIVEREDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_DELIVERED' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.QTY_DELIVEREDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_DESPATCH() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.QTY_DESPATCHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_DESPATCH' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.QTY_DESPATCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_INTRASTAT_CONFIRMED() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.QTY_INTRASTAT_CONFIRMEDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_INTRASTAT_CONFIRMED' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.QTY_INTRASTAT_CONFIRMEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_INVOICED() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.QTY_INVOICEDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_INVOICED' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.QTY_INVOICEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QTY_ORDER() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.QTY_ORDERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_ORDER' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.QTY_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SERVICE_FILE() As String
            Get
                If Me.IsSERVICE_FILENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.SERVICE_FILEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.SERVICE_FILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SERVICE_FILE_SIZE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.SERVICE_FILE_SIZEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVICE_FILE_SIZE' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.SERVICE_FILE_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SERVICE_FLAG() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.SERVICE_FLAGColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVICE_FLAG' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.SERVICE_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SERVICE_ITEM_LINES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.SERVICE_ITEM_LINESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVICE_ITEM_LINES' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.SERVICE_ITEM_LINESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STOCK_CODE() As String
            Get
                If Me.IsSTOCK_CODENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePopItem.STOCK_CODEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePopItem.STOCK_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAX_AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePopItem.TAX_AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_AMOUNT' in table 'PopItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePopItem.TAX_AMOUNTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
