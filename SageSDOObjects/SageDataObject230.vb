Option Strict Off
Option Explicit On

Imports System.ComponentModel.Design
Imports System.Xml.Serialization

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesRecordRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull to mark the date as missing. If the column does not allow nulls, the
        ''' assignment throws NoNullAllowedException instead of clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECORD_MODIFY_DATENull()
            ' The missing-value marker is DBNull.Value, not Nothing. IsNull tests for DBNull, so
            ' only this form is seen as empty.
            Me(Me.tableSalesRecord.RECORD_MODIFY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A typed read of a DBNull cell throws, as the StockRecordRow getters show. Test with this
        ''' method before reading SALES_REP.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_REPNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SALES_REPColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsSALES_REPNull returns True until a new value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_REPNull()
            Me(Me.tableSalesRecord.SALES_REPColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A missing value is a separate state from any stored value, including zero or False. Code
        ''' that treats it as one of those must decide that on purpose.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_INVOICES_ELECTRONICALLYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_INVOICES_ELECTRONICALLYNull()
            Me(Me.tableSalesRecord.SEND_INVOICES_ELECTRONICALLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This follows the same three-state rule as SEND_INVOICES_ELECTRONICALLY: a null here is
        ''' not the same as any stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_LETTERS_ELECTRONICALLYNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_LETTERS_ELECTRONICALLYNull()
            Me(Me.tableSalesRecord.SEND_LETTERS_ELECTRONICALLYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before using the rate in arithmetic. A DBNull cell cannot be converted to a
        ''' number, so a typed read of it throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DISC_RATENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DISC_RATENull()
            Me(Me.tableSalesRecord.SETTLEMENT_DISC_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A missing number of days is DBNull, not zero. Treat the two differently when working out
        ''' dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLEMENT_DUE_DAYSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLEMENT_DUE_DAYSNull()
            Me(Me.tableSalesRecord.SETTLEMENT_DUE_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TELEPHONE and TELEPHONE_2 are separate columns. Clearing one never clears the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTELEPHONENull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTELEPHONENull()
            Me(Me.tableSalesRecord.TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTELEPHONE_2Null() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TELEPHONE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTELEPHONE_2Null()
            Me(Me.tableSalesRecord.TELEPHONE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TERMS and TERMS_AGREED_FLAG are separate columns. Clearing one leaves the other
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTERMSNull()
            Me(Me.tableSalesRecord.TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTERMS_AGREED_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTERMS_AGREED_FLAGNull()
            Me(Me.tableSalesRecord.TERMS_AGREED_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTRADE_CONTACTNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TRADE_CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTRADE_CONTACTNull()
            Me(Me.tableSalesRecord.TRADE_CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A cleared turnover total is DBNull, not 0. Sums over many rows must skip or substitute
        ''' these cells themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTURNOVER_MTDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TURNOVER_MTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTURNOVER_MTDNull()
            Me(Me.tableSalesRecord.TURNOVER_MTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This follows the same rule as TURNOVER_MTD: a null total is not zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTURNOVER_YTDNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.TURNOVER_YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTURNOVER_YTDNull()
            Me(Me.tableSalesRecord.TURNOVER_YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing this number stores DBNull. An empty string is a stored value, and
        ''' IsVAT_REG_NUMBERNull returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVAT_REG_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.VAT_REG_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVAT_REG_NUMBERNull()
            Me(Me.tableSalesRecord.VAT_REG_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWWWNull() As Boolean
            Return Me.IsNull(Me.tableSalesRecord.WWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWWWNull()
            Me(Me.tableSalesRecord.WWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the sales order rows linked to this customer through the named relation. The
        ''' result is never Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetSopRecordRows() As SopRecordRow()
            ' The relation is looked up by name on every call. If the table has no relation called
            ' "FK_SalesRecord_SopRecord", this returns an empty array instead of Nothing or an
            ' exception, so callers can loop over the result without a null check.
            If (Me.Table.ChildRelations("FK_SalesRecord_SopRecord") Is Nothing) Then
                ' An upper bound of -1 makes a zero-length array: New SopRecordRow(-1) {} has
                ' Length 0.
                Return New SopRecordRow(-1) {}
            Else
                ' The relation name is looked up a second time here, so this string must match the
                ' one tested above. The cast works only when the child array's runtime element
                ' type is SopRecordRow. A customer with no orders gets a zero-length array here,
                ' just as when the relation is missing.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SalesRecord_SopRecord")),SopRecordRow())
            End If
        End Function
        
        ''' <summary>
        ''' Returns the invoice rows linked to this customer through the named relation. The result
        ''' is never Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetInvoiceRecordRows() As InvoiceRecordRow()
            ' This follows the same rule as the sales order lookup. A missing
            ' "FK_SalesRecord_InvoiceRecord" relation gives an empty array, not Nothing.
            If (Me.Table.ChildRelations("FK_SalesRecord_InvoiceRecord") Is Nothing) Then
                Return New InvoiceRecordRow(-1) {}
            Else
                ' Both lookups of "FK_SalesRecord_InvoiceRecord" must use the same name. The cast
                ' needs the child array to be typed as InvoiceRecordRow.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SalesRecord_InvoiceRecord")),InvoiceRecordRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StockRecordRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only the owning table creates rows, by passing a DataRowBuilder, which is why this
        ''' constructor is Friend. Caching the typed table once saves every accessor a cast on each
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws if the row's table is not a StockRecordDataTable, so a
            ' StockRecordRow cannot be built for any other table.
            Me.tableStockRecord = CType(Me.Table,StockRecordDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading this property throws StrongTypingException when the cell holds DBNull. There is
        ''' no fallback default, so call IsNull on the column first if the value may be missing. A
        ''' Short only holds -32768 to 32767.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSEMBLY_LEVEL() As Short
            Get
                Try 
                    ' Converting a DBNull cell throws InvalidCastException. That is the only
                    ' exception caught here, so an overflow or any other error reaches the caller
                    ' unchanged.
                    Return CType(Me(Me.tableStockRecord.ASSEMBLY_LEVELColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull, whatever caused the cast to fail. The
                    ' original exception is kept as the inner exception, so check it before
                    ' assuming the cell was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSEMBLY_LEVEL' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer, so column-change events fire and the
                ' table's constraints are checked on assignment. A rejected value throws here, not
                ' later.
                Me(Me.tableStockRecord.ASSEMBLY_LEVELColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same rule as ASSEMBLY_LEVEL: reading throws StrongTypingException on
        ''' DBNull, and writing stores the Double as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AVERAGE_COST_PRICE() As Double
            Get
                Try 
                    ' Only DBNull makes this read fail. A stored NaN or infinity comes back as a
                    ' normal Double, so range checks belong to the caller.
                    Return CType(Me(Me.tableStockRecord.AVERAGE_COST_PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVERAGE_COST_PRICE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.AVERAGE_COST_PRICEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BF and FUTURE sit beside the twelve monthly columns but are stored on their own.
        ''' Changing one never changes the monthly values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_FUTUREColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The BUDGET_QTY_SOLD_ values are fourteen separate columns: MTH1 to MTH12, plus BF and
        ''' FUTURE. There is no indexed access, so a total across all of them must name each of the
        ''' 14 properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The members are declared in text order, so MTH10, MTH11 and MTH12 come before MTH2. Code
        ''' that walks these members in order must sort by the trailing number to get months 1 to
        ''' 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_FUTURE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_FUTUREColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The BUDGET_SALES_ columns follow the same MTH, BF and FUTURE naming as the quantity
        ''' columns. Like them, they are separate Double columns, and each throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like MTH10 above, this sorts before MTH2 in declaration order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_MTH10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockRecord.BUDGET_SALES_MTH10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
