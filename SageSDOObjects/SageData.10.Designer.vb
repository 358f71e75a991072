Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_1_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_1_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_2_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_2_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_2_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_2_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_3_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_3_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_3_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_3_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_4_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_4_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_4_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_4_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_5_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_5_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_5_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_5_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_6_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_6_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_6_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_6_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_7_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_7_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_7_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_7_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_8_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_8_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_8_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_8_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_9_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_9_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_9_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_9_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_10_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_10_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_10_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_10_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_1_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_1_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_1_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_1_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_2_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_2_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_2_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_2_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_3_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_3_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_3_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_3_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_4_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_4_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_4_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_4_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_5_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_5_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_5_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_5_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_6_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_6_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_6_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_6_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_7_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_7_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_7_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_7_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_8_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_8_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_8_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_8_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_9_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_9_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_D_LEVEL_9_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_D_LEVEL_9_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_10_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_10_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_10_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_10_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_1_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_1_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_1_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_1_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_2_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_2_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_2_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_2_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_3_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_3_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_3_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_3_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_4_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_4_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_4_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_4_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_5_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_5_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_5_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_5_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_6_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_6_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_6_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_6_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_7_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_7_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_7_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_7_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_8_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_8_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_8_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_8_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_9_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_9_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_E_LEVEL_9_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_E_LEVEL_9_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXTERNAL_USAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTERNAL_USAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIRST_TRANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_TRAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IGNORE_STK_LVL_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGNORE_STK_LVL_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INTRASTAT_COMMODITY_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTRASTAT_COMMODITY_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITEM_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_COST_DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_COST_DISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_ORDER_QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_ORDER_QUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_PURCHASE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PURCHASE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_PURCHASE_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PURCHASE_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_SALE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_SALE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_TRANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_TRAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_UPDATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_UPDATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LINK_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINK_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NO_OF_TRANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_OF_TRAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NOMINAL_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMINAL_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_COST_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_COST_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH1
            End Get
        End Property
        
    End Class
    
End Class
