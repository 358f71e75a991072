Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.Diagnostics


Partial Public Class SageData
    Inherits System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StockRecordRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Only the owning table creates rows, by passing a DataRowBuilder, which is why this
        ''' constructor is Friend. Caching the typed table once saves every accessor a cast on each
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base DataRow constructor binds this row to the table carried by the builder.
            ' Me.Table can only be read after this call, which is why the cast on the next line
            ' has to follow it.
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
                ' During BeginEdit this read returns the proposed value, and after CancelEdit it
                ' returns the current value again. For example, a stored 3 comes back as the Short
                ' 3, while a DBNull cell fails the cast and is rewrapped below.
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
                ' On a deleted row, the indexer inside this Try throws
                ' DeletedRowInaccessibleException. That is not an InvalidCastException, so it
                ' passes through uncaught and is never reported as DBNull.
                Try 
                    ' Only DBNull makes this read fail. A stored NaN or infinity comes back as a
                    ' normal Double, so range checks belong to the caller.
                    Return CType(Me(Me.tableStockRecord.AVERAGE_COST_PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The table and column names in this message are fixed text, not read from the
                    ' DataColumn. They keep these spellings even if the column's ColumnName is
                    ' changed at run time.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVERAGE_COST_PRICE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is a Double, which cannot be Nothing, so this setter always stores
                ' a number. Putting DBNull into the cell takes a direct write of DBNull.Value
                ' through the row indexer.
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
                ' A stored 12.5 comes back as 12.5. Only a failed cast is translated, so the
                ' caller gets either a Double or an exception, never a DBNull object.
                Try 
                    ' The cell is located by the cached DataColumn object, not by name or ordinal.
                    ' Moving the column to another position in the table does not change which
                    ' cell this reads.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' A caller that catches this exception to supply a default also hides a cast
                    ' failure on a non-null cell. Testing with IsNull beforehand keeps those two
                    ' cases apart.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' After this write, an Unchanged row reports Modified. AcceptChanges makes the new
                ' value the original, and RejectChanges restores the earlier one.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_BFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Just My Code enabled, DebuggerNonUserCode on this and the other accessors makes the
        ''' debugger step over them rather than into them. A breakpoint set inside one still stops.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_FUTURE() As Double
            Get
                ' The FUTURE figure is read from its own column, so reading it never touches BF or
                ' any monthly cell.
                Try 
                    ' The indexer returns the cell as Object, and CType turns it into a Double. A
                    ' boxed Double converts without any change in value.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message always names table StockRecord and this one column, which
                    ' identifies the empty cell when several reads share one handler.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment raises ColumnChanging before the value is stored. A handler that
                ' throws there stops the write, and its exception comes out of this setter.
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
                ' As a worked total: if MTH1 to MTH12 each hold 10, the twelve monthly reads sum
                ' to 120. BF and FUTURE add to that only if the caller reads them as well.
                Try 
                    ' There is no bulk accessor, so a twelve-month total means twelve indexer
                    ' reads and twelve conversions. Each of them can throw on a DBNull cell.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' No other column is recalculated by this write. Any sum over the months has to be
                ' computed again by whoever needs it.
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
                ' MTH10 is read in exactly the same way as MTH1. The number in the name, not the
                ' member's position in this class, is what ties it to month 10.
                Try 
                    ' tableStockRecord was filled in the constructor, so this access needs no cast
                    ' or lookup of the table before it reaches the column property.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Totals over these Double columns use binary floating point. For example, 0.1 +
                ' 0.2 yields 0.30000000000000004, so exact equality tests on summed months can
                ' fail.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MTH11 and MTH12 come right after MTH10 by name. Their position in this class says
        ''' nothing about calendar order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH11() As Double
            Get
                ' While an edit is open, this returns the proposed month-11 value, not the one
                ' last accepted.
                Try 
                    ' The typed property takes no DataRowVersion. To compare with the value from
                    ' before an edit, read Me(column, DataRowVersion.Original) through the base
                    ' indexer.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH11' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' This signature accepts any Double, including 1E+308. Any range limit has to come
                ' from the column definition or an event handler, not from this setter.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MTH12 and MTH1 together bound the twelve monthly budget-quantity columns of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH12() As Double
            Get
                Try 
                    ' A DBNull in any single month makes this read throw. A twelve-month sum
                    ' therefore stops at the first empty month unless each one is tested first.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH12' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a month inside BeginEdit only stages the value. It becomes current at
                ' EndEdit and is dropped by CancelEdit.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MTH2 appears after MTH12 in this class, but it holds month 2. Map months by the number
        ''' in the name, not by member order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH2() As Double
            Get
                Try 
                    ' The read goes through the row's default version. On a row whose edit is
                    ' open, that version is the proposed one.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH2' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' If a ColumnChanging handler replaces e.ProposedValue, the cell ends up holding
                ' the handler's value rather than the one passed here.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Months 3 to 9 follow the same read, translate and write pattern as the others. Only the
        ''' column object differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH3() As Double
            Get
                Try 
                    ' The cast succeeds for any numeric Double, including 0 and negative numbers.
                    ' Only a missing value turns into an exception.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH3' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing 0 here stores a real zero, which IsNull reports as not null. That is
                ' different from clearing the cell to DBNull.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The month-4 accessors reach only BUDGET_QTY_SOLD_MTH4Column. A change here leaves the
        ''' other thirteen quantity columns as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH4() As Double
            Get
                Try 
                    ' A detached row created by NewRow but not yet added can still be read here.
                    ' Its values come from the column defaults until they are set.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH4' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row already added to the table, this write is recorded for change tracking.
                ' GetChanges then includes the row.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Month 5 uses the same pattern: read through the cached column, translate a failed cast,
        ''' and write through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH5() As Double
            Get
                Try 
                    ' A caller reading many rows should check IsNull for month 5 first if empty
                    ' budgets are expected. Exceptions on every empty cell make bulk reads slow.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH5' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write is checked against the table's constraints at assignment time. A
                ' rejected value throws from this line, and the cell keeps its old content.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The month-6 accessors share no state with month 5 or month 7 apart from the cached table
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH6() As Double
            Get
                Try 
                    ' A stored -4 comes back as -4. Nothing here rejects negative budgets, so any
                    ' sign check is the caller's job.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH6' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter has no return value. To confirm what was stored after a handler may
                ' have altered it, read the property back.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Month 7 follows the same rules. DBNull on read throws StrongTypingException, and a write
        ''' raises column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH7() As Double
            Get
                Try 
                    ' This read also works on a row that has left the table by Remove. Such a row
                    ' is Detached, not Deleted.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH7' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing to a Deleted row throws DeletedRowInaccessibleException from this line,
                ' before any event fires.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH7Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Month 8 is independent of the sales columns of the same month. Setting a quantity here
        ''' does not change BUDGET_SALES_MTH8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH8() As Double
            Get
                Try 
                    ' If several threads share this row, reads and writes here are not
                    ' synchronized by this class. Any locking has to be arranged by the callers.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH8' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer marks the row as changed even if the new number
                ' equals the old one in value, so decide beforehand whether the write is needed.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MTH9 is the last of the monthly quantity columns in name order, after MTH2 to MTH8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_QTY_SOLD_MTH9() As Double
            Get
                Try 
                    ' An empty month 9 throws here just like any other month. None of the months
                    ' has a fallback.
                    Return CType(Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_QTY_SOLD_MTH9' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' After this write, the typed getter for month 9 returns the same Double, unless a
                ' ColumnChanging handler changed it.
                Me(Me.tableStockRecord.BUDGET_QTY_SOLD_MTH9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Budget sales start here. BF is a single column read and written on its own, apart from
        ''' the twelve sales months.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_BF() As Double
            Get
                Try 
                    ' The sales BF value is read as a Double with no rounding. A stored 199.995
                    ' comes back exactly as stored in binary form.
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_BF' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing BF sales does not touch the quantity BF column. Both have to be set when
                ' they must change together.
                Me(Me.tableStockRecord.BUDGET_SALES_BFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FUTURE sales mirrors the FUTURE quantity accessor, but with its own column and its own
        ''' DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUDGET_SALES_FUTURE() As Double
            Get
                Try 
                    ' Like every getter here, a DBNull cell leads to StrongTypingException rather
                    ' than a zero result.
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_FUTUREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_FUTURE' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the amount through the indexer, so row state, events and
                ' constraints behave exactly as for the quantity columns.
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
                ' Month 1 sales mark the start of the twelve monthly sales columns. The BF and
                ' FUTURE sales figures come before it in this class.
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH1' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' For example, writing 250.0 to month 1 and 300.0 to month 10 gives a sum of 550.0
                ' over those two reads. Other months contribute only if they are read as well.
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
                ' Month 10 sales are tied to month 10 by name only. Position in the class would
                ' place it second.
                Try 
                    Return CType(Me(Me.tableStockRecord.BUDGET_SALES_MTH10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUDGET_SALES_MTH10' in table 'StockRecord' is DBNull.", e)
                End Try
            End Get
            Set
                ' This write leaves BUDGET_QTY_SOLD_MTH10 unchanged. Quantity and sales for a
                ' month are never linked by these accessors.
                Me(Me.tableStockRecord.BUDGET_SALES_MTH10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing a column writes DBNull.Value through the row indexer, so it behaves like any
        ''' other assignment. ColumnChanging and ColumnChanged fire, and an Unchanged row becomes
        ''' Modified. Inside BeginEdit the change stays proposed until EndEdit, and CancelEdit drops
        ''' it. If the column disallows nulls, the assignment throws NoNullAllowedException. On a
        ''' deleted row it throws DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH5Null()
            ' The DataColumn object is passed, not its name, so no lookup by string happens. The
            ' column always comes from this row's own table, so the indexer cannot reject it as
            ' foreign.
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH5Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull.Value. A zero cost or an empty string
        ''' counts as a value and returns False. Call this before reading or converting the column.
        ''' A numeric conversion of DBNull, for example Convert.ToDecimal(DBNull.Value), throws
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH6Null() As Boolean
            ' IsNull reads the row's default version. On a deleted row it throws like the setter.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH6Column)
        End Function
        
        ''' <summary>
        ''' Sets the month-6 prior-year cost cell to DBNull. For example, a cell holding 42 becomes
        ''' null, IsPRIOR_YR_COST_MTH6Null then returns True, and a typed read would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH6Null()
            ' Writing DBNull counts as a change. An Unchanged row becomes Modified, and
            ' RejectChanges brings the earlier value back.
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH6Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests month 7 only. A True here says nothing about months 6 or 8.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH7Null() As Boolean
            ' An open edit makes this test see the proposed value. A cell cleared inside BeginEdit
            ' already reports True before EndEdit.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH7Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 7 goes through the same indexer as a normal write, so ColumnChanging
        ''' handlers see DBNull as the proposed value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH7Null()
            ' If the column disallows nulls, this line throws and the cell keeps its previous
            ' number.
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH7Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for any stored number, including 0. It returns True only after the cell
        ''' has been cleared or was never given a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH8Null() As Boolean
            ' The test uses the DataColumn object, so no name lookup happens, and the check stays
            ' tied to this table's own column.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH8Column)
        End Function
        
        ''' <summary>
        ''' Month 8 has its own clear method. No single call clears several prior-year cost months
        ''' at once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH8Null()
            ' After this call, reading month 8 through the base indexer yields DBNull.Value rather
            ' than a number.
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH8Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' To count empty cost months, call each IsPRIOR_YR_COST_MTHnNull in turn. For example, if
        ''' months 7 and 9 are null, two of the three calls from 7 to 9 return True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_COST_MTH9Null() As Boolean
            ' The result reflects the row's current contents only. It does not show whether the
            ' value was null before the last AcceptChanges.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_COST_MTH9Column)
        End Function
        
        ''' <summary>
        ''' Calling this on a cell that is already null writes DBNull again. That is still an
        ''' assignment with events, not a no-op skipped here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_COST_MTH9Null()
            ' A handler on ColumnChanged sees the month-9 cost as DBNull once this line completes.
            Me(Me.tableStockRecord.PRIOR_YR_COST_MTH9Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The brought-forward figure is a column of its own. Clearing it leaves the monthly
        ''' columns untouched, and the reverse holds too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_BFNull() As Boolean
            ' Checks the prior-year quantity brought forward. A zero brought forward returns
            ' False, because zero is a stored value.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_BFColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the brought-forward quantity is separate from clearing the prior-year sales
        ''' brought forward. Each has its own method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_BFNull()
            ' When the column's AllowDBNull is False, this throws NoNullAllowedException and the
            ' stored number stays.
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_BFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The future figure is likewise independent of the monthly and brought-forward columns.
        ''' Each one must be cleared or tested on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_FUTURENull() As Boolean
            ' Checks only the FUTURE quantity cell. The monthly and brought-forward cells are not
            ' consulted.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_FUTUREColumn)
        End Function
        
        ''' <summary>
        ''' FUTURE is cleared on its own, so a full reset of prior-year quantities takes fourteen
        ''' separate calls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_FUTURENull()
            ' The write raises the same column events as any typed setter, with DBNull as the
            ' proposed value.
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_FUTUREColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Members here follow name order, not calendar order. MTH10, MTH11 and MTH12 come before
        ''' MTH2, so code that walks the months by position must not rely on this order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH1Null() As Boolean
            ' Month 1 prior-year quantity. A True here means the cell holds DBNull, not that the
            ' quantity was zero.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH1Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 1 leaves months 2 to 12 untouched. Each monthly cell has its own setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH1Null()
            ' This happens within the row's current edit if one is open, so CancelEdit would undo
            ' it.
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH1Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 10 is tested by its own column. Sorting results by member name would place it
        ''' before month 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH10Null() As Boolean
            ' For example, with months 10 and 11 null and month 12 holding 5, this returns True
            ' and the month-12 check returns False.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH10Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 10 changes that one cell only. Totals that counted it have to be
        ''' recomputed by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH10Null()
            ' Changes made by this write show up in GetChanges until AcceptChanges is called on
            ' the row, table or dataset.
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH10Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 11 follows the same rule: True only for DBNull.Value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH11Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH11Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 11 fires ColumnChanging, then ColumnChanged, for PRIOR_YR_QTY_SOLD_MTH11
        ''' alone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH11Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH11Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 12 is the last monthly cell. Months 1 to 12 plus BF and FUTURE make fourteen
        ''' separate checks for a complete prior-year quantity test.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH12Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH12Column)
        End Function
        
        ''' <summary>
        ''' After this clear, a later typed read of month 12, where one is used, throws rather than
        ''' returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH12Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH12Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 2 comes after month 12 in this class. Use the number in the name when iterating.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH2Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH2Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 2 does not affect month 2 prior-year sales. The two are different
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH2Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH2Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 3 check. It reports the cell as it stands now, with any open edit's proposed value
        ''' taken into account.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH3Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH3Column)
        End Function
        
        ''' <summary>
        ''' Month 3 can be cleared on a Detached row as well. The change applies when the row is
        ''' later added to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH3Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH3Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 4 check. It does not convert the value, so it never throws for a non-numeric or
        ''' overflowing number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH4Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH4Column)
        End Function
        
        ''' <summary>
        ''' On a Deleted row this clear throws DeletedRowInaccessibleException before writing
        ''' anything.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH4Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH4Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 5 check for quantities. The cost check of the same month is a different method on
        ''' a different column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH5Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH5Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 5 quantity leaves month 5 cost as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH5Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH5Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 6 check. For example, a newly added row with no value given returns True if the
        ''' column default is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH6Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH6Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 6 inside BeginEdit stays proposed until EndEdit, and CancelEdit restores
        ''' the number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH6Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH6Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 7 check, independent of months 6 and 8.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH7Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH7Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 7 writes DBNull through the indexer, so any constraint on the column is
        ''' checked at once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH7Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH7Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 8 check. It returns a Boolean only and never throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH8Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH8Column)
        End Function
        
        ''' <summary>
        ''' Month 8 is cleared through the same column object that the check above reads, so the two
        ''' always agree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH8Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH8Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Month 9 check, the last of the monthly prior-year quantities in name order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_QTY_SOLD_MTH9Null() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH9Column)
        End Function
        
        ''' <summary>
        ''' Clearing month 9 completes the set of monthly quantity clears. BF and FUTURE are cleared
        ''' separately above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_QTY_SOLD_MTH9Null()
            Me(Me.tableStockRecord.PRIOR_YR_QTY_SOLD_MTH9Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Sales columns follow the same pattern as the quantity columns above. Clearing a month's
        ''' quantity does not clear that month's sales, and the reverse also holds. Code that keeps
        ''' both in step must call both setters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_BFNull() As Boolean
            ' Prior-year sales brought forward. A True here says nothing about the quantity
            ' brought forward.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_BFColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the sales BF cell. Quantities and monthly sales are unaffected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_BFNull()
            Me(Me.tableStockRecord.PRIOR_YR_SALES_BFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' FUTURE sales check, separate from the FUTURE quantity check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_FUTURENull() As Boolean
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_FUTUREColumn)
        End Function
        
        ''' <summary>
        ''' Clearing FUTURE sales changes RowState like any other write. An Unchanged row becomes
        ''' Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_FUTURENull()
            Me(Me.tableStockRecord.PRIOR_YR_SALES_FUTUREColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same name order again: MTH1, then MTH10 to MTH12, then MTH2 to MTH9.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH1Null() As Boolean
            ' Month 1 sales check. Zero sales return False, and only DBNull returns True.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH1Column)
        End Function
        
        ''' <summary>
        ''' For example, clearing month 1 sales on a row where month 1 quantity is 3 leaves the
        ''' quantity at 3 and the sales cell null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH1Null()
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH10Null() As Boolean
            ' Month 10 sales check, ordered by name before month 2.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH10Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH10Null()
            ' The write goes through the row indexer, so ColumnChanging handlers on this table see
            ' the DBNull for month 10 sales.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH10Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH11Null() As Boolean
            ' Month 11 sales check, independent of every other month.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH11Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH11Null()
            ' Clearing month 11 sales inside an edit is undone by CancelEdit.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH11Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH12Null() As Boolean
            ' Month 12 sales check.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH12Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH12Null()
            ' If the column disallows nulls, NoNullAllowedException comes from this line and month
            ' 12 sales keep their value.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH12Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH2Null() As Boolean
            ' Month 2 sales check, placed after month 12 by name.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH2Null()
            ' Clearing month 2 sales does not clear month 2 quantity. Call both setters to keep
            ' the pair in step.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH3Null() As Boolean
            ' Month 3 sales check.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH3Null()
            ' The clear is recorded for change tracking, so the row appears in GetChanges
            ' afterwards.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH4Null() As Boolean
            ' Month 4 sales check. It never converts the cell, so it cannot throw a cast error.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH4Null()
            ' Clearing month 4 sales on a Deleted row throws before any change is made.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH4Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH5Null() As Boolean
            ' Month 5 sales check.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH5Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH5Null()
            ' ColumnChanged fires after month 5 sales become DBNull, so handlers see the cleared
            ' value.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH5Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH6Null() As Boolean
            ' Month 6 sales check.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH6Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH6Null()
            ' The DataColumn object comes from tableStockRecord, set in the constructor, so this
            ' clear always targets this row's own table.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH6Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH7Null() As Boolean
            ' Month 7 sales check.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH7Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH7Null()
            ' Month 7 sales cleared. Row state and events behave as with every other setter here.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH7Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH8Null() As Boolean
            ' Month 8 sales check.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH8Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH8Null()
            ' Clearing month 8 sales leaves month 8 quantity and cost untouched.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH8Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIOR_YR_SALES_MTH9Null() As Boolean
            ' Month 9 sales check, the last monthly sales cell in name order.
            Return Me.IsNull(Me.tableStockRecord.PRIOR_YR_SALES_MTH9Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIOR_YR_SALES_MTH9Null()
            ' For example, a row with month 9 sales of 80 reports False from the check above
            ' before this call and True after it.
            Me(Me.tableStockRecord.PRIOR_YR_SALES_MTH9Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a code column, DBNull and an empty string are different states. This method reports
        ''' False for "", and the setter below stores DBNull, not "".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPURCHASE_NOMINAL_CODENull() As Boolean
            ' Tests the purchase nominal code cell. A code of "" is a stored value and returns
            ' False.
            Return Me.IsNull(Me.tableStockRecord.PURCHASE_NOMINAL_CODEColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull, not an empty string, so code that writes "" and then checks for null sees
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPURCHASE_NOMINAL_CODENull()
            ' After this call, IsPURCHASE_NOMINAL_CODENull returns True. An empty string written
            ' through the indexer would not make it return True.
            Me(Me.tableStockRecord.PURCHASE_NOMINAL_CODEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The same DBNull versus empty-string rule applies to the reference column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPURCHASE_REFNull() As Boolean
            ' Tests the purchase reference cell for DBNull only. Whitespace or "" return False.
            Return Me.IsNull(Me.tableStockRecord.PURCHASE_REFColumn)
        End Function
        
        ''' <summary>
        ''' Clears the purchase reference to DBNull through the indexer, with the usual events and
        ''' row-state change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPURCHASE_REFNull()
            Me(Me.tableStockRecord.PURCHASE_REFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null quantity is not zero. Any sum or comparison over quantities has to test each
        ''' column here first, or decide how null counts. Otherwise the conversion of DBNull throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_ALLOCATEDNull() As Boolean
            ' For example, an allocated quantity of 0 returns False, while a cleared one returns
            ' True and a typed read of it would throw.
            Return Me.IsNull(Me.tableStockRecord.QTY_ALLOCATEDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the allocated quantity to DBNull rather than setting it to 0. Code that expects a
        ''' number afterwards must handle the null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_ALLOCATEDNull()
            ' If the column disallows nulls, this throws and the allocated quantity keeps its
            ' number.
            Me(Me.tableStockRecord.QTY_ALLOCATEDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The in-stock quantity follows the same rule. Null means no value is stored, not zero on
        ''' hand.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_IN_STOCKNull() As Boolean
            ' Tests only the in-stock cell. The allocated and on-order cells have their own
            ' checks.
            Return Me.IsNull(Me.tableStockRecord.QTY_IN_STOCKColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the in-stock quantity leaves QTY_ALLOCATED as it is, even though the two are
        ''' often read together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_IN_STOCKNull()
            ' The cleared in-stock cell shows up as a change in GetChanges until changes are
            ' accepted.
            Me(Me.tableStockRecord.QTY_IN_STOCKColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last-order quantity is independent of the on-order and in-stock columns. Clearing one
        ''' never clears another.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_LAST_ORDERNull() As Boolean
            ' Last-order quantity check. Zero returns False.
            Return Me.IsNull(Me.tableStockRecord.QTY_LAST_ORDERColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the last-order quantity. Nothing here adjusts the on-order quantity to
        ''' match.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_LAST_ORDERNull()
            ' Inside BeginEdit this clear stays proposed, and CancelEdit restores the last-order
            ' number.
            Me(Me.tableStockRecord.QTY_LAST_ORDERColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The stock-take quantity is kept apart from the in-stock quantity. Each has its own null
        ''' state and setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_LAST_STOCK_TAKENull() As Boolean
            ' Stock-take quantity check. It reads the cell as it stands, including a proposed
            ' value from an open edit.
            Return Me.IsNull(Me.tableStockRecord.QTY_LAST_STOCK_TAKEColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the stock-take quantity does not touch QTY_IN_STOCK. Each is set or cleared
        ''' separately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQTY_LAST_STOCK_TAKENull()
            ' On a Deleted row this throws DeletedRowInaccessibleException before writing.
            Me(Me.tableStockRecord.QTY_LAST_STOCK_TAKEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull.Value, as with the other quantity checks. Zero on order returns
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQTY_ON_ORDERNull() As Boolean
            ' On-order check. It reads through the same cached column object used for writes to
            ' QTY_ON_ORDER, so a clear is reported at once.
            Return Me.IsNull(Me.tableStockRecord.QTY_ON_ORDERColumn)
        End Function
        
    End Class
    
End Class
