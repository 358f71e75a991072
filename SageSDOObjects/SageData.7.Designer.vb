Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StockRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockRecordRow)
        
        Private columnASSEMBLY_LEVEL As Global.System.Data.DataColumn
        
        Private columnAVERAGE_COST_PRICE As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_BF As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_FUTURE As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH1 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH10 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH11 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH12 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH2 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH3 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH4 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH5 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH6 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH7 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH8 As Global.System.Data.DataColumn
        
        Private columnBUDGET_QTY_SOLD_MTH9 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_BF As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_FUTURE As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH1 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH10 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH11 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH12 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH2 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH3 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH4 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH5 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH6 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH7 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH8 As Global.System.Data.DataColumn
        
        Private columnBUDGET_SALES_MTH9 As Global.System.Data.DataColumn
        
        Private columnCOMMODITY_CODE As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_1 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_2 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_3 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_4 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_5 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_6 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_7 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_8 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_9 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_10 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_11 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_12 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_13 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_14 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_15 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_16 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_17 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_18 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_19 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_20 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_21 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_22 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_23 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_24 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_25 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_26 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_27 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_28 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_29 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_30 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_31 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_32 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_33 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_34 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_35 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_36 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_37 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_38 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_39 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_40 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_41 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_42 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_43 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_44 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_45 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_46 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_47 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_48 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_49 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_CODE_50 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_1 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_2 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_3 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_4 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_5 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_6 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_7 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_8 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_9 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_10 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_11 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_12 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_13 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_14 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_15 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_16 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_17 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_18 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_19 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_20 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_21 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_22 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_23 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_24 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_25 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_26 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_27 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_28 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_29 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_30 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_31 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_32 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_33 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_34 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_35 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_36 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_37 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_38 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_39 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_40 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_41 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_42 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_43 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_44 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_45 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_46 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_47 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_48 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_49 As Global.System.Data.DataColumn
        
        Private columnCOMPONENT_QTY_50 As Global.System.Data.DataColumn
        
        Private columnCOST_BF As Global.System.Data.DataColumn
        
        Private columnCOST_FUTURE As Global.System.Data.DataColumn
        
        Private columnCOST_MTH1 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH10 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH11 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH12 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH2 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH3 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH4 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH5 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH6 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH7 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH8 As Global.System.Data.DataColumn
        
        Private columnCOST_MTH9 As Global.System.Data.DataColumn
        
        Private columnCUSTOM_1 As Global.System.Data.DataColumn
        
        Private columnCUSTOM_2 As Global.System.Data.DataColumn
        
        Private columnCUSTOM_3 As Global.System.Data.DataColumn
        
        Private columnDELETED_FLAG As Global.System.Data.DataColumn
        
        Private columnDEPT_NUMBER As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_10_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_10_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_1_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_1_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_2_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_2_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_3_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_3_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_4_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_4_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_5_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_5_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_6_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_6_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_7_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_7_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_8_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_8_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_9_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_A_LEVEL_9_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_10_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_10_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_1_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_1_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_2_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_2_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_3_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_3_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_4_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_4_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_5_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_5_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_6_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_6_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_7_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_7_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_8_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_8_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_9_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_B_LEVEL_9_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_10_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_10_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_1_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_1_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_2_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_2_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_3_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_3_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_4_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_4_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_5_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_5_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_6_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_6_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_7_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_7_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_8_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_8_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_9_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_C_LEVEL_9_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_10_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_10_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_1_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_1_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_2_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_2_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_3_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_3_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_4_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_4_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_5_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_5_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_6_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_6_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_7_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_7_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_8_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_8_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_9_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_D_LEVEL_9_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_10_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_10_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_1_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_1_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_2_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_2_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_3_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_3_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_4_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_4_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_5_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_5_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_6_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_6_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_7_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_7_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_8_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_8_RATE As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_9_QTY As Global.System.Data.DataColumn
        
        Private columnDISC_E_LEVEL_9_RATE As Global.System.Data.DataColumn
        
        Private columnEXTERNAL_USAGE As Global.System.Data.DataColumn
        
        Private columnFIRST_TRAN As Global.System.Data.DataColumn
        
        Private columnIGNORE_STK_LVL_FLAG As Global.System.Data.DataColumn
        
        Private columnINTRASTAT_COMMODITY_CODE As Global.System.Data.DataColumn
        
        Private columnITEM_TYPE As Global.System.Data.DataColumn
        
        Private columnLAST_COST_DISCOUNT As Global.System.Data.DataColumn
        
        Private columnLAST_ORDER_QUANTITY As Global.System.Data.DataColumn
        
        Private columnLAST_PURCHASE_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_PURCHASE_PRICE As Global.System.Data.DataColumn
        
        Private columnLAST_SALE_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_TRAN As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATED As Global.System.Data.DataColumn
        
        Private columnLINK_LEVEL As Global.System.Data.DataColumn
        
        Private columnLOCATION As Global.System.Data.DataColumn
        
        Private columnNO_OF_TRAN As Global.System.Data.DataColumn
        
        Private columnNOMINAL_CODE As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_BF As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_FUTURE As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH1 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH10 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH11 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH12 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH2 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH3 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH4 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH5 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH6 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH7 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH8 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_COST_MTH9 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_BF As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_FUTURE As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH1 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH10 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH11 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH12 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH2 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH3 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH4 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH5 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH6 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH7 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH8 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_QTY_SOLD_MTH9 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_BF As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_FUTURE As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH1 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH10 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH11 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH12 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH2 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH3 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH4 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH5 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH6 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH7 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH8 As Global.System.Data.DataColumn
        
        Private columnPRIOR_YR_SALES_MTH9 As Global.System.Data.DataColumn
        
        Private columnPURCHASE_NOMINAL_CODE As Global.System.Data.DataColumn
        
        Private columnPURCHASE_REF As Global.System.Data.DataColumn
        
        Private columnQTY_ALLOCATED As Global.System.Data.DataColumn
        
        Private columnQTY_IN_STOCK As Global.System.Data.DataColumn
        
        Private columnQTY_LAST_ORDER As Global.System.Data.DataColumn
        
        Private columnQTY_LAST_STOCK_TAKE As Global.System.Data.DataColumn
        
        Private columnQTY_ON_ORDER As Global.System.Data.DataColumn
        
        Private columnQTY_REORDER As Global.System.Data.DataColumn
        
        Private columnQTY_REORDER_LEVEL As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_BF As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_FUTURE As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH1 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH10 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH11 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH12 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH2 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH3 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH4 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH5 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH6 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH7 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH8 As Global.System.Data.DataColumn
        
        Private columnQTY_SOLD_MTH9 As Global.System.Data.DataColumn
        
        Private columnRECORD_CREATE_DATE As Global.System.Data.DataColumn
        
        Private columnRECORD_DELETED As Global.System.Data.DataColumn
        
        Private columnRECORD_MODIFY_DATE As Global.System.Data.DataColumn
        
        Private columnSALES_BF As Global.System.Data.DataColumn
        
        Private columnSALES_FUTURE As Global.System.Data.DataColumn
        
        Private columnSALES_MTH1 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH10 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH11 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH12 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH2 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH3 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH4 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH5 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH6 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH7 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH8 As Global.System.Data.DataColumn
        
        Private columnSALES_MTH9 As Global.System.Data.DataColumn
        
        Private columnSALES_PRICE As Global.System.Data.DataColumn
        
        Private columnSTOCK_CAT As Global.System.Data.DataColumn
        
        Private columnSTOCK_CODE As Global.System.Data.DataColumn
        
        Private columnSTOCK_TAKE_DATE As Global.System.Data.DataColumn
        
        Private columnSUPPLIER_PART_NUMBER As Global.System.Data.DataColumn
        
        Private columnTAX_CODE As Global.System.Data.DataColumn
        
        Private columnUNIT_OF_SALE As Global.System.Data.DataColumn
        
        Private columnUNIT_WEIGHT As Global.System.Data.DataColumn
        
        Private columnWEB_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnWEB_IMAGE As Global.System.Data.DataColumn
        
        Private columnWEB_LONGDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnWEB_PUBLISH As Global.System.Data.DataColumn
        
        Private columnWEB_SPECIAL_OFFER As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockRecordRowChanging As StockRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockRecordRowChanged As StockRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockRecordRowDeleting As StockRecordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockRecordRowDeleted As StockRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StockRecord"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSEMBLY_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSEMBLY_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AVERAGE_COST_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVERAGE_COST_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH11
            End Get
        End Property
        
    End Class
    
End Class
