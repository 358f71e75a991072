Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockRecordRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddStockRecordRow(ByVal row As StockRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddStockRecordRow( _
                    ByVal ASSEMBLY_LEVEL As Short,  _
                    ByVal AVERAGE_COST_PRICE As Double,  _
                    ByVal BUDGET_QTY_SOLD_BF As Double,  _
                    ByVal BUDGET_QTY_SOLD_FUTURE As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH1 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH10 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH11 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH12 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH2 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH3 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH4 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH5 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH6 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH7 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH8 As Double,  _
                    ByVal BUDGET_QTY_SOLD_MTH9 As Double,  _
                    ByVal BUDGET_SALES_BF As Double,  _
                    ByVal BUDGET_SALES_FUTURE As Double,  _
                    ByVal BUDGET_SALES_MTH1 As Double,  _
                    ByVal BUDGET_SALES_MTH10 As Double,  _
                    ByVal BUDGET_SALES_MTH11 As Double,  _
                    ByVal BUDGET_SALES_MTH12 As Double,  _
                    ByVal BUDGET_SALES_MTH2 As Double,  _
                    ByVal BUDGET_SALES_MTH3 As Double,  _
                    ByVal BUDGET_SALES_MTH4 As Double,  _
                    ByVal BUDGET_SALES_MTH5 As Double,  _
                    ByVal BUDGET_SALES_MTH6 As Double,  _
                    ByVal BUDGET_SALES_MTH7 As Double,  _
                    ByVal BUDGET_SALES_MTH8 As Double,  _
                    ByVal BUDGET_SALES_MTH9 As Double,  _
                    ByVal COMMODITY_CODE As String,  _
                    ByVal COMPONENT_CODE_1 As String,  _
                    ByVal COMPONENT_CODE_2 As String,  _
                    ByVal COMPONENT_CODE_3 As String,  _
                    ByVal COMPONENT_CODE_4 As String,  _
                    ByVal COMPONENT_CODE_5 As String,  _
                    ByVal COMPONENT_CODE_6 As String,  _
                    ByVal COMPONENT_CODE_7 As String,  _
                    ByVal COMPONENT_CODE_8 As String,  _
                    ByVal COMPONENT_CODE_9 As String,  _
                    ByVal COMPONENT_CODE_10 As String,  _
                    ByVal COMPONENT_CODE_11 As String,  _
                    ByVal COMPONENT_CODE_12 As String,  _
                    ByVal COMPONENT_CODE_13 As String,  _
                    ByVal COMPONENT_CODE_14 As String,  _
                    ByVal COMPONENT_CODE_15 As String,  _
                    ByVal COMPONENT_CODE_16 As String,  _
                    ByVal COMPONENT_CODE_17 As String,  _
                    ByVal COMPONENT_CODE_18 As String,  _
                    ByVal COMPONENT_CODE_19 As String,  _
                    ByVal COMPONENT_CODE_20 As String,  _
                    ByVal COMPONENT_CODE_21 As String,  _
                    ByVal COMPONENT_CODE_22 As String,  _
                    ByVal COMPONENT_CODE_23 As String,  _
                    ByVal COMPONENT_CODE_24 As String,  _
                    ByVal COMPONENT_CODE_25 As String,  _
                    ByVal COMPONENT_CODE_26 As String,  _
                    ByVal COMPONENT_CODE_27 As String,  _
                    ByVal COMPONENT_CODE_28 As String,  _
                    ByVal COMPONENT_CODE_29 As String,  _
                    ByVal COMPONENT_CODE_30 As String,  _
                    ByVal COMPONENT_CODE_31 As String,  _
                    ByVal COMPONENT_CODE_32 As String,  _
                    ByVal COMPONENT_CODE_33 As String,  _
                    ByVal COMPONENT_CODE_34 As String,  _
                    ByVal COMPONENT_CODE_35 As String,  _
                    ByVal COMPONENT_CODE_36 As String,  _
                    ByVal COMPONENT_CODE_37 As String,  _
                    ByVal COMPONENT_CODE_38 As String,  _
                    ByVal COMPONENT_CODE_39 As String,  _
                    ByVal COMPONENT_CODE_40 As String,  _
                    ByVal COMPONENT_CODE_41 As String,  _
                    ByVal COMPONENT_CODE_42 As String,  _
                    ByVal COMPONENT_CODE_43 As String,  _
                    ByVal COMPONENT_CODE_44 As String,  _
                    ByVal COMPONENT_CODE_45 As String,  _
                    ByVal COMPONENT_CODE_46 As String,  _
                    ByVal COMPONENT_CODE_47 As String,  _
                    ByVal COMPONENT_CODE_48 As String,  _
                    ByVal COMPONENT_CODE_49 As String,  _
                    ByVal COMPONENT_CODE_50 As String,  _
                    ByVal COMPONENT_QTY_1 As Double,  _
                    ByVal COMPONENT_QTY_2 As Double,  _
                    ByVal COMPONENT_QTY_3 As Double,  _
                    ByVal COMPONENT_QTY_4 As Double,  _
                    ByVal COMPONENT_QTY_5 As Double,  _
                    ByVal COMPONENT_QTY_6 As Double,  _
                    ByVal COMPONENT_QTY_7 As Double,  _
                    ByVal COMPONENT_QTY_8 As Double,  _
                    ByVal COMPONENT_QTY_9 As Double,  _
                    ByVal COMPONENT_QTY_10 As Double,  _
                    ByVal COMPONENT_QTY_11 As Double,  _
                    ByVal COMPONENT_QTY_12 As Double,  _
                    ByVal COMPONENT_QTY_13 As Double,  _
                    ByVal COMPONENT_QTY_14 As Double,  _
                    ByVal COMPONENT_QTY_15 As Double,  _
                    ByVal COMPONENT_QTY_16 As Double,  _
                    ByVal COMPONENT_QTY_17 As Double,  _
                    ByVal COMPONENT_QTY_18 As Double,  _
                    ByVal COMPONENT_QTY_19 As Double,  _
                    ByVal COMPONENT_QTY_20 As Double,  _
                    ByVal COMPONENT_QTY_21 As Double,  _
                    ByVal COMPONENT_QTY_22 As Double,  _
                    ByVal COMPONENT_QTY_23 As Double,  _
                    ByVal COMPONENT_QTY_24 As Double,  _
                    ByVal COMPONENT_QTY_25 As Double,  _
                    ByVal COMPONENT_QTY_26 As Double,  _
                    ByVal COMPONENT_QTY_27 As Double,  _
                    ByVal COMPONENT_QTY_28 As Double,  _
                    ByVal COMPONENT_QTY_29 As Double,  _
                    ByVal COMPONENT_QTY_30 As Double,  _
                    ByVal COMPONENT_QTY_31 As Double,  _
                    ByVal COMPONENT_QTY_32 As Double,  _
                    ByVal COMPONENT_QTY_33 As Double,  _
                    ByVal COMPONENT_QTY_34 As Double,  _
                    ByVal COMPONENT_QTY_35 As Double,  _
                    ByVal COMPONENT_QTY_36 As Double,  _
                    ByVal COMPONENT_QTY_37 As Double,  _
                    ByVal COMPONENT_QTY_38 As Double,  _
                    ByVal COMPONENT_QTY_39 As Double,  _
                    ByVal COMPONENT_QTY_40 As Double,  _
                    ByVal COMPONENT_QTY_41 As Double,  _
                    ByVal COMPONENT_QTY_42 As Double,  _
                    ByVal COMPONENT_QTY_43 As Double,  _
                    ByVal COMPONENT_QTY_44 As Double,  _
                    ByVal COMPONENT_QTY_45 As Double,  _
                    ByVal COMPONENT_QTY_46 As Double,  _
                    ByVal COMPONENT_QTY_47 As Double,  _
                    ByVal COMPONENT_QTY_48 As Double,  _
                    ByVal COMPONENT_QTY_49 As Double,  _
                    ByVal COMPONENT_QTY_50 As Double,  _
                    ByVal COST_BF As Double,  _
                    ByVal COST_FUTURE As Double,  _
                    ByVal COST_MTH1 As Double,  _
                    ByVal COST_MTH10 As Double,  _
                    ByVal COST_MTH11 As Double,  _
                    ByVal COST_MTH12 As Double,  _
                    ByVal COST_MTH2 As Double,  _
                    ByVal COST_MTH3 As Double,  _
                    ByVal COST_MTH4 As Double,  _
                    ByVal COST_MTH5 As Double,  _
                    ByVal COST_MTH6 As Double,  _
                    ByVal COST_MTH7 As Double,  _
                    ByVal COST_MTH8 As Double,  _
                    ByVal COST_MTH9 As Double,  _
                    ByVal CUSTOM_1 As String,  _
                    ByVal CUSTOM_2 As String,  _
                    ByVal CUSTOM_3 As String,  _
                    ByVal DELETED_FLAG As Short,  _
                    ByVal DEPT_NUMBER As Short,  _
                    ByVal DESCRIPTION As String,  _
                    ByVal DISC_A_LEVEL_10_QTY As Double,  _
                    ByVal DISC_A_LEVEL_10_RATE As Double,  _
                    ByVal DISC_A_LEVEL_1_QTY As Double,  _
                    ByVal DISC_A_LEVEL_1_RATE As Double,  _
                    ByVal DISC_A_LEVEL_2_QTY As Double,  _
                    ByVal DISC_A_LEVEL_2_RATE As Double,  _
                    ByVal DISC_A_LEVEL_3_QTY As Double,  _
                    ByVal DISC_A_LEVEL_3_RATE As Double,  _
                    ByVal DISC_A_LEVEL_4_QTY As Double,  _
                    ByVal DISC_A_LEVEL_4_RATE As Double,  _
                    ByVal DISC_A_LEVEL_5_QTY As Double,  _
                    ByVal DISC_A_LEVEL_5_RATE As Double,  _
                    ByVal DISC_A_LEVEL_6_QTY As Double,  _
                    ByVal DISC_A_LEVEL_6_RATE As Double,  _
                    ByVal DISC_A_LEVEL_7_QTY As Double,  _
                    ByVal DISC_A_LEVEL_7_RATE As Double,  _
                    ByVal DISC_A_LEVEL_8_QTY As Double,  _
                    ByVal DISC_A_LEVEL_8_RATE As Double,  _
                    ByVal DISC_A_LEVEL_9_QTY As Double,  _
                    ByVal DISC_A_LEVEL_9_RATE As Double,  _
                    ByVal DISC_B_LEVEL_10_QTY As Double,  _
                    ByVal DISC_B_LEVEL_10_RATE As Double,  _
                    ByVal DISC_B_LEVEL_1_QTY As Double,  _
                    ByVal DISC_B_LEVEL_1_RATE As Double,  _
                    ByVal DISC_B_LEVEL_2_QTY As Double,  _
                    ByVal DISC_B_LEVEL_2_RATE As Double,  _
                    ByVal DISC_B_LEVEL_3_QTY As Double,  _
                    ByVal DISC_B_LEVEL_3_RATE As Double,  _
                    ByVal DISC_B_LEVEL_4_QTY As Double,  _
                    ByVal DISC_B_LEVEL_4_RATE As Double,  _
                    ByVal DISC_B_LEVEL_5_QTY As Double,  _
                    ByVal DISC_B_LEVEL_5_RATE As Double,  _
                    ByVal DISC_B_LEVEL_6_QTY As Double,  _
                    ByVal DISC_B_LEVEL_6_RATE As Double,  _
                    ByVal DISC_B_LEVEL_7_QTY As Double,  _
                    ByVal DISC_B_LEVEL_7_RATE As Double,  _
                    ByVal DISC_B_LEVEL_8_QTY As Double,  _
                    ByVal DISC_B_LEVEL_8_RATE As Double,  _
                    ByVal DISC_B_LEVEL_9_QTY As Double,  _
                    ByVal DISC_B_LEVEL_9_RATE As Double,  _
                    ByVal DISC_C_LEVEL_10_QTY As Double,  _
                    ByVal DISC_C_LEVEL_10_RATE As Double,  _
                    ByVal DISC_C_LEVEL_1_QTY As Double,  _
                    ByVal DISC_C_LEVEL_1_RATE As Double,  _
                    ByVal DISC_C_LEVEL_2_QTY As Double,  _
                    ByVal DISC_C_LEVEL_2_RATE As Double,  _
                    ByVal DISC_C_LEVEL_3_QTY As Double,  _
                    ByVal DISC_C_LEVEL_3_RATE As Double,  _
                    ByVal DISC_C_LEVEL_4_QTY As Double,  _
                    ByVal DISC_C_LEVEL_4_RATE As Double,  _
                    ByVal DISC_C_LEVEL_5_QTY As Double,  _
                    ByVal DISC_C_LEVEL_5_RATE As Double,  _
                    ByVal DISC_C_LEVEL_6_QTY As Double,  _
                    ByVal DISC_C_LEVEL_6_RATE As Double,  _
                    ByVal DISC_C_LEVEL_7_QTY As Double,  _
                    ByVal DISC_C_LEVEL_7_RATE As Double,  _
                    ByVal DISC_C_LEVEL_8_QTY As Double,  _
                    ByVal DISC_C_LEVEL_8_RATE As Double,  _
                    ByVal DISC_C_LEVEL_9_QTY As Double,  _
                    ByVal DISC_C_LEVEL_9_RATE As Double,  _
                    ByVal DISC_D_LEVEL_10_QTY As Double,  _
                    ByVal DISC_D_LEVEL_10_RATE As Double,  _
                    ByVal DISC_D_LEVEL_1_QTY As Double,  _
                    ByVal DISC_D_LEVEL_1_RATE As Double,  _
                    ByVal DISC_D_LEVEL_2_QTY As Double,  _
                    ByVal DISC_D_LEVEL_2_RATE As Double,  _
                    ByVal DISC_D_LEVEL_3_QTY As Double,  _
                    ByVal DISC_D_LEVEL_3_RATE As Double,  _
                    ByVal DISC_D_LEVEL_4_QTY As Double,  _
                    ByVal DISC_D_LEVEL_4_RATE As Double,  _
                    ByVal DISC_D_LEVEL_5_QTY As Double,  _
                    ByVal DISC_D_LEVEL_5_RATE As Double,  _
                    ByVal DISC_D_LEVEL_6_QTY As Double,  _
                    ByVal DISC_D_LEVEL_6_RATE As Double,  _
                    ByVal DISC_D_LEVEL_7_QTY As Double,  _
                    ByVal DISC_D_LEVEL_7_RATE As Double,  _
                    ByVal DISC_D_LEVEL_8_QTY As Double,  _
                    ByVal DISC_D_LEVEL_8_RATE As Double,  _
                    ByVal DISC_D_LEVEL_9_QTY As Double,  _
                    ByVal DISC_D_LEVEL_9_RATE As Double,  _
                    ByVal DISC_E_LEVEL_10_QTY As Double,  _
                    ByVal DISC_E_LEVEL_10_RATE As Double,  _
                    ByVal DISC_E_LEVEL_1_QTY As Double,  _
                    ByVal DISC_E_LEVEL_1_RATE As Double,  _
                    ByVal DISC_E_LEVEL_2_QTY As Double,  _
                    ByVal DISC_E_LEVEL_2_RATE As Double,  _
                    ByVal DISC_E_LEVEL_3_QTY As Double,  _
                    ByVal DISC_E_LEVEL_3_RATE As Double,  _
                    ByVal DISC_E_LEVEL_4_QTY As Double,  _
                    ByVal DISC_E_LEVEL_4_RATE As Double,  _
                    ByVal DISC_E_LEVEL_5_QTY As Double,  _
                    ByVal DISC_E_LEVEL_5_RATE As Double,  _
                    ByVal DISC_E_LEVEL_6_QTY As Double,  _
                    ByVal DISC_E_LEVEL_6_RATE As Double,  _
                    ByVal DISC_E_LEVEL_7_QTY As Double,  _
                    ByVal DISC_E_LEVEL_7_RATE As Double,  _
                    ByVal DISC_E_LEVEL_8_QTY As Double,  _
                    ByVal DISC_E_LEVEL_8_RATE As Double,  _
                    ByVal DISC_E_LEVEL_9_QTY As Double,  _
                    ByVal DISC_E_LEVEL_9_RATE As Double,  _
                    ByVal EXTERNAL_USAGE As Integer,  _
                    ByVal FIRST_TRAN As Integer,  _
                    ByVal IGNORE_STK_LVL_FLAG As Byte,  _
                    ByVal INTRASTAT_COMMODITY_CODE As String,  _
                    ByVal ITEM_TYPE As Byte,  _
                    ByVal LAST_COST_DISCOUNT As Double,  _
                    ByVal LAST_ORDER_QUANTITY As Double,  _
                    ByVal LAST_PURCHASE_DATE As Date,  _
                    ByVal LAST_PURCHASE_PRICE As Double,  _
                    ByVal LAST_SALE_DATE As Date,  _
                    ByVal LAST_TRAN As Integer,  _
                    ByVal LAST_UPDATED As Date,  _
                    ByVal LINK_LEVEL As Short,  _
                    ByVal LOCATION As String,  _
                    ByVal NO_OF_TRAN As Integer,  _
                    ByVal NOMINAL_CODE As String,  _
                    ByVal PRIOR_YR_COST_BF As Double,  _
                    ByVal PRIOR_YR_COST_FUTURE As Double,  _
                    ByVal PRIOR_YR_COST_MTH1 As Double,  _
                    ByVal PRIOR_YR_COST_MTH10 As Double,  _
                    ByVal PRIOR_YR_COST_MTH11 As Double,  _
                    ByVal PRIOR_YR_COST_MTH12 As Double,  _
                    ByVal PRIOR_YR_COST_MTH2 As Double,  _
                    ByVal PRIOR_YR_COST_MTH3 As Double,  _
                    ByVal PRIOR_YR_COST_MTH4 As Double,  _
                    ByVal PRIOR_YR_COST_MTH5 As Double,  _
                    ByVal PRIOR_YR_COST_MTH6 As Double,  _
                    ByVal PRIOR_YR_COST_MTH7 As Double,  _
                    ByVal PRIOR_YR_COST_MTH8 As Double,  _
                    ByVal PRIOR_YR_COST_MTH9 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_BF As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_FUTURE As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH1 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH10 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH11 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH12 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH2 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH3 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH4 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH5 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH6 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH7 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH8 As Double,  _
                    ByVal PRIOR_YR_QTY_SOLD_MTH9 As Double,  _
                    ByVal PRIOR_YR_SALES_BF As Double,  _
                    ByVal PRIOR_YR_SALES_FUTURE As Double,  _
                    ByVal PRIOR_YR_SALES_MTH1 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH10 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH11 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH12 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH2 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH3 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH4 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH5 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH6 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH7 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH8 As Double,  _
                    ByVal PRIOR_YR_SALES_MTH9 As Double,  _
                    ByVal PURCHASE_NOMINAL_CODE As String,  _
                    ByVal PURCHASE_REF As String,  _
                    ByVal QTY_ALLOCATED As Double,  _
                    ByVal QTY_IN_STOCK As Double,  _
                    ByVal QTY_LAST_ORDER As Double,  _
                    ByVal QTY_LAST_STOCK_TAKE As Double,  _
                    ByVal QTY_ON_ORDER As Double,  _
                    ByVal QTY_REORDER As Double,  _
                    ByVal QTY_REORDER_LEVEL As Double,  _
                    ByVal QTY_SOLD_BF As Double,  _
                    ByVal QTY_SOLD_FUTURE As Double,  _
                    ByVal QTY_SOLD_MTH1 As Double,  _
                    ByVal QTY_SOLD_MTH10 As Double,  _
                    ByVal QTY_SOLD_MTH11 As Double,  _
                    ByVal QTY_SOLD_MTH12 As Double,  _
                    ByVal QTY_SOLD_MTH2 As Double,  _
                    ByVal QTY_SOLD_MTH3 As Double,  _
                    ByVal QTY_SOLD_MTH4 As Double,  _
                    ByVal QTY_SOLD_MTH5 As Double,  _
                    ByVal QTY_SOLD_MTH6 As Double,  _
                    ByVal QTY_SOLD_MTH7 As Double,  _
                    ByVal QTY_SOLD_MTH8 As Double,  _
                    ByVal QTY_SOLD_MTH9 As Double,  _
                    ByVal RECORD_CREATE_DATE As Date,  _
                    ByVal RECORD_DELETED As Short,  _
                    ByVal RECORD_MODIFY_DATE As Date,  _
                    ByVal SALES_BF As Double,  _
                    ByVal SALES_FUTURE As Double,  _
                    ByVal SALES_MTH1 As Double,  _
                    ByVal SALES_MTH10 As Double,  _
                    ByVal SALES_MTH11 As Double,  _
                    ByVal SALES_MTH12 As Double,  _
                    ByVal SALES_MTH2 As Double,  _
                    ByVal SALES_MTH3 As Double,  _
                    ByVal SALES_MTH4 As Double,  _
                    ByVal SALES_MTH5 As Double,  _
                    ByVal SALES_MTH6 As Double,  _
                    ByVal SALES_MTH7 As Double,  _
                    ByVal SALES_MTH8 As Double,  _
                    ByVal SALES_MTH9 As Double,  _
                    ByVal SALES_PRICE As Double,  _
                    ByVal STOCK_CAT As Short,  _
                    ByVal STOCK_CODE As String,  _
                    ByVal STOCK_TAKE_DATE As Date,  _
                    ByVal SUPPLIER_PART_NUMBER As String,  _
                    ByVal TAX_CODE As Double,  _
                    ByVal UNIT_OF_SALE As String,  _
                    ByVal UNIT_WEIGHT As Double,  _
                    ByVal WEB_DESCRIPTION As String,  _
                    ByVal WEB_IMAGE As String,  _
                    ByVal WEB_LONGDESCRIPTION As String,  _
                    ByVal WEB_PUBLISH As Short,  _
                    ByVal WEB_SPECIAL_OFFER As Short) As StockRecordRow
            Dim rowStockRecordRow As StockRecordRow = CType(Me.NewRow,StockRecordRow)
            Dim columnValuesArray() As Object = New Object() {ASSEMBLY_LEVEL, AVERAGE_COST_PRICE, BUDGET_QTY_SOLD_BF, BUDGET_QTY_SOLD_FUTURE, BUDGET_QTY_SOLD_MTH1, BUDGET_QTY_SOLD_MTH10, BUDGET_QTY_SOLD_MTH11, BUDGET_QTY_SOLD_MTH12, BUDGET_QTY_SOLD_MTH2, BUDGET_QTY_SOLD_MTH3, BUDGET_QTY_SOLD_MTH4, BUDGET_QTY_SOLD_MTH5, BUDGET_QTY_SOLD_MTH6, BUDGET_QTY_SOLD_MTH7, BUDGET_QTY_SOLD_MTH8, BUDGET_QTY_SOLD_MTH9, BUDGET_SALES_BF, BUDGET_SALES_FUTURE, BUDGET_SALES_MTH1, BUDGET_SALES_MTH10, BUDGET_SALES_MTH11, BUDGET_SALES_MTH12, BUDGET_SALES_MTH2, BUDGET_SALES_MTH3, BUDGET_SALES_MTH4, BUDGET_SALES_MTH5, BUDGET_SALES_MTH6, BUDGET_SALES_MTH7, BUDGET_SALES_MTH8, BUDGET_SALES_MTH9, COMMODITY_CODE, COMPONENT_CODE_1, COMPONENT_CODE_2, COMPONENT_CODE_3, COMPONENT_CODE_4, COMPONENT_CODE_5, COMPONENT_CODE_6, COMPONENT_CODE_7, COMPONENT_CODE_8, COMPONENT_CODE_9, COMPONENT_CODE_10, COMPONENT_CODE_11, COMPONENT_CODE_12, COMPONENT_CODE_13, COMPONENT_CODE_14, COMPONENT_CODE_15, COMPONENT_CODE_16, COMPONENT_CODE_17, COMPONENT_CODE_18, COMPONENT_CODE_19, COMPONENT_CODE_20, COMPONENT_CODE_21, COMPONENT_CODE_22, COMPONENT_CODE_23, COMPONENT_CODE_24, COMPONENT_CODE_25, COMPONENT_CODE_26, COMPONENT_CODE_27, COMPONENT_CODE_28, COMPONENT_CODE_29, COMPONENT_CODE_30, COMPONENT_CODE_31, COMPONENT_CODE_32, COMPONENT_CODE_33, COMPONENT_CODE_34, COMPONENT_CODE_35, COMPONENT_CODE_36, COMPONENT_CODE_37, COMPONENT_CODE_38, COMPONENT_CODE_39, COMPONENT_CODE_40, COMPONENT_CODE_41, COMPONENT_CODE_42, COMPONENT_CODE_43, COMPONENT_CODE_44, COMPONENT_CODE_45, COMPONENT_CODE_46, COMPONENT_CODE_47, COMPONENT_CODE_48, COMPONENT_CODE_49, COMPONENT_CODE_50, COMPONENT_QTY_1, COMPONENT_QTY_2, COMPONENT_QTY_3, COMPONENT_QTY_4, COMPONENT_QTY_5, COMPONENT_QTY_6, COMPONENT_QTY_7, COMPONENT_QTY_8, COMPONENT_QTY_9, COMPONENT_QTY_10, COMPONENT_QTY_11, COMPONENT_QTY_12, COMPONENT_QTY_13, COMPONENT_QTY_14, COMPONENT_QTY_15, COMPONENT_QTY_16, COMPONENT_QTY_17, COMPONENT_QTY_18, COMPONENT_QTY_19, COMPONENT_QTY_20, COMPONENT_QTY_21, COMPONENT_QTY_22, COMPONENT_QTY_23, COMPONENT_QTY_24, COMPONENT_QTY_25, COMPONENT_QTY_26, COMPONENT_QTY_27, COMPONENT_QTY_28, COMPONENT_QTY_29, COMPONENT_QTY_30, COMPONENT_QTY_31, COMPONENT_QTY_32, COMPONENT_QTY_33, COMPONENT_QTY_34, COMPONENT_QTY_35, COMPONENT_QTY_36, COMPONENT_QTY_37, COMPONENT_QTY_38, COMPONENT_QTY_39, COMPONENT_QTY_40, COMPONENT_QTY_41, COMPONENT_QTY_42, COMPONENT_QTY_43, COMPONENT_QTY_44, COMPONENT_QTY_45, COMPONENT_QTY_46, COMPONENT_QTY_47, COMPONENT_QTY_48, COMPONENT_QTY_49, COMPONENT_QTY_50, COST_BF, COST_FUTURE, COST_MTH1, COST_MTH10, COST_MTH11, COST_MTH12, COST_MTH2, COST_MTH3, COST_MTH4, COST_MTH5, COST_MTH6, COST_MTH7, COST_MTH8, COST_MTH9, CUSTOM_1, CUSTOM_2, CUSTOM_3, DELETED_FLAG, DEPT_NUMBER, DESCRIPTION, DISC_A_LEVEL_10_QTY, DISC_A_LEVEL_10_RATE, DISC_A_LEVEL_1_QTY, DISC_A_LEVEL_1_RATE, DISC_A_LEVEL_2_QTY, DISC_A_LEVEL_2_RATE, DISC_A_LEVEL_3_QTY, DISC_A_LEVEL_3_RATE, DISC_A_LEVEL_4_QTY, DISC_A_LEVEL_4_RATE, DISC_A_LEVEL_5_QTY, DISC_A_LEVEL_5_RATE, DISC_A_LEVEL_6_QTY, DISC_A_LEVEL_6_RATE, DISC_A_LEVEL_7_QTY, DISC_A_LEVEL_7_RATE, DISC_A_LEVEL_8_QTY, DISC_A_LEVEL_8_RATE, DISC_A_LEVEL_9_QTY, DISC_A_LEVEL_9_RATE, DISC_B_LEVEL_10_QTY, DISC_B_LEVEL_10_RATE, DISC_B_LEVEL_1_QTY, DISC_B_LEVEL_1_RATE, DISC_B_LEVEL_2_QTY, DISC_B_LEVEL_2_RATE, DISC_B_LEVEL_3_QTY, DISC_B_LEVEL_3_RATE, DISC_B_LEVEL_4_QTY, DISC_B_LEVEL_4_RATE, DISC_B_LEVEL_5_QTY, DISC_B_LEVEL_5_RATE, DISC_B_LEVEL_6_QTY, DISC_B_LEVEL_6_RATE, DISC_B_LEVEL_7_QTY, DISC_B_LEVEL_7_RATE, DISC_B_LEVEL_8_QTY, DISC_B_LEVEL_8_RATE, DISC_B_LEVEL_9_QTY, DISC_B_LEVEL_9_RATE, DISC_C_LEVEL_10_QTY, DISC_C_LEVEL_10_RATE, DISC_C_LEVEL_1_QTY, DISC_C_LEVEL_1_RATE, DISC_C_LEVEL_2_QTY, DISC_C_LEVEL_2_RATE, DISC_C_LEVEL_3_QTY, DISC_C_LEVEL_3_RATE, DISC_C_LEVEL_4_QTY, DISC_C_LEVEL_4_RATE, DISC_C_LEVEL_5_QTY, DISC_C_LEVEL_5_RATE, DISC_C_LEVEL_6_QTY, DISC_C_LEVEL_6_RATE, DISC_C_LEVEL_7_QTY, DISC_C_LEVEL_7_RATE, DISC_C_LEVEL_8_QTY, DISC_C_LEVEL_8_RATE, DISC_C_LEVEL_9_QTY, DISC_C_LEVEL_9_RATE, DISC_D_LEVEL_10_QTY, DISC_D_LEVEL_10_RATE, DISC_D_LEVEL_1_QTY, DISC_D_LEVEL_1_RATE, DISC_D_LEVEL_2_QTY, DISC_D_LEVEL_2_RATE, DISC_D_LEVEL_3_QTY, DISC_D_LEVEL_3_RATE, DISC_D_LEVEL_4_QTY, DISC_D_LEVEL_4_RATE, DISC_D_LEVEL_5_QTY, DISC_D_LEVEL_5_RATE, DISC_D_LEVEL_6_QTY, DISC_D_LEVEL_6_RATE, DISC_D_LEVEL_7_QTY, DISC_D_LEVEL_7_RATE, DISC_D_LEVEL_8_QTY, DISC_D_LEVEL_8_RATE, DISC_D_LEVEL_9_QTY, DISC_D_LEVEL_9_RATE, DISC_E_LEVEL_10_QTY, DISC_E_LEVEL_10_RATE, DISC_E_LEVEL_1_QTY, DISC_E_LEVEL_1_RATE, DISC_E_LEVEL_2_QTY, DISC_E_LEVEL_2_RATE, DISC_E_LEVEL_3_QTY, DISC_E_LEVEL_3_RATE, DISC_E_LEVEL_4_QTY, DISC_E_LEVEL_4_RATE, DISC_E_LEVEL_5_QTY, DISC_E_LEVEL_5_RATE, DISC_E_LEVEL_6_QTY, DISC_E_LEVEL_6_RATE, DISC_E_LEVEL_7_QTY, DISC_E_LEVEL_7_RATE, DISC_E_LEVEL_8_QTY, DISC_E_LEVEL_8_RATE, DISC_E_LEVEL_9_QTY, DISC_E_LEVEL_9_RATE, EXTERNAL_USAGE, FIRST_TRAN, IGNORE_STK_LVL_FLAG, INTRASTAT_COMMODITY_CODE, ITEM_TYPE, LAST_COST_DISCOUNT, LAST_ORDER_QUANTITY, LAST_PURCHASE_DATE, LAST_PURCHASE_PRICE, LAST_SALE_DATE, LAST_TRAN, LAST_UPDATED, LINK_LEVEL, LOCATION, NO_OF_TRAN, NOMINAL_CODE, PRIOR_YR_COST_BF, PRIOR_YR_COST_FUTURE, PRIOR_YR_COST_MTH1, PRIOR_YR_COST_MTH10, PRIOR_YR_COST_MTH11, PRIOR_YR_COST_MTH12, PRIOR_YR_COST_MTH2, PRIOR_YR_COST_MTH3, PRIOR_YR_COST_MTH4, PRIOR_YR_COST_MTH5, PRIOR_YR_COST_MTH6, PRIOR_YR_COST_MTH7, PRIOR_YR_COST_MTH8, PRIOR_YR_COST_MTH9, PRIOR_YR_QTY_SOLD_BF, PRIOR_YR_QTY_SOLD_FUTURE, PRIOR_YR_QTY_SOLD_MTH1, PRIOR_YR_QTY_SOLD_MTH10, PRIOR_YR_QTY_SOLD_MTH11, PRIOR_YR_QTY_SOLD_MTH12, PRIOR_YR_QTY_SOLD_MTH2, PRIOR_YR_QTY_SOLD_MTH3, PRIOR_YR_QTY_SOLD_MTH4, PRIOR_YR_QTY_SOLD_MTH5, PRIOR_YR_QTY_SOLD_MTH6, PRIOR_YR_QTY_SOLD_MTH7, PRIOR_YR_QTY_SOLD_MTH8, PRIOR_YR_QTY_SOLD_MTH9, PRIOR_YR_SALES_BF, PRIOR_YR_SALES_FUTURE, PRIOR_YR_SALES_MTH1, PRIOR_YR_SALES_MTH10, PRIOR_YR_SALES_MTH11, PRIOR_YR_SALES_MTH12, PRIOR_YR_SALES_MTH2, PRIOR_YR_SALES_MTH3, PRIOR_YR_SALES_MTH4, PRIOR_YR_SALES_MTH5, PRIOR_YR_SALES_MTH6, PRIOR_YR_SALES_MTH7, PRIOR_YR_SALES_MTH8, PRIOR_YR_SALES_MTH9, PURCHASE_NOMINAL_CODE, PURCHASE_REF, QTY_ALLOCATED, QTY_IN_STOCK, QTY_LAST_ORDER, QTY_LAST_STOCK_TAKE, QTY_ON_ORDER, QTY_REORDER, QTY_REORDER_LEVEL, QTY_SOLD_BF, QTY_SOLD_FUTURE, QTY_SOLD_MTH1, QTY_SOLD_MTH10, QTY_SOLD_MTH11, QTY_SOLD_MTH12, QTY_SOLD_MTH2, QTY_SOLD_MTH3, QTY_SOLD_MTH4, QTY_SOLD_MTH5, QTY_SOLD_MTH6, QTY_SOLD_MTH7, QTY_SOLD_MTH8, QTY_SOLD_MTH9, RECORD_CREATE_DATE, RECORD_DELETED, RECORD_MODIFY_DATE, SALES_BF, SALES_FUTURE, SALES_MTH1, SALES_MTH10, SALES_MTH11, SALES_MTH12, SALES_MTH2, SALES_MTH3, SALES_MTH4, SALES_MTH5, SALES_MTH6, SALES_MTH7, SALES_MTH8, SALES_MTH9, SALES_PRICE, STOCK_CAT, STOCK_CODE, STOCK_TAKE_DATE, SUPPLIER_PART_NUMBER, TAX_CODE, UNIT_OF_SALE, UNIT_WEIGHT, WEB_DESCRIPTION, WEB_IMAGE, WEB_LONGDESCRIPTION, WEB_PUBLISH, WEB_SPECIAL_OFFER}
            rowStockRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockRecordRow)
            Return rowStockRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBySTOCK_CODE(ByVal STOCK_CODE As String) As StockRecordRow
            Return CType(Me.Rows.Find(New Object() {STOCK_CODE}),StockRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StockRecordDataTable = CType(MyBase.Clone,StockRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StockRecordDataTable()
        End Function
        
    End Class
    
End Class
