Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_QTY_SOLD_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_QTY_SOLD_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUDGET_SALES_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_SALES_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMODITY_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMODITY_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_CODE_50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_CODE_50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPONENT_QTY_50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPONENT_QTY_50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COST_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSTOM_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSTOM_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSTOM_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DELETED_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELETED_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_10_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_10_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_10_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_10_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_1_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_1_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_1_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_1_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_2_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_2_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_2_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_2_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_3_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_3_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_3_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_3_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_4_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_4_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_4_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_4_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_5_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_5_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_5_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_5_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_6_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_6_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_6_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_6_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_7_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_7_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_7_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_7_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_8_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_8_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_8_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_8_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_9_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_9_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_A_LEVEL_9_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_A_LEVEL_9_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_10_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_10_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_10_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_10_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_1_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_1_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_1_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_1_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_2_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_2_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_2_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_2_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_3_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_3_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_3_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_3_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_4_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_4_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_4_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_4_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_5_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_5_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_5_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_5_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_6_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_6_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_6_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_6_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_7_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_7_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_7_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_7_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_8_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_8_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_8_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_8_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_9_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_9_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_B_LEVEL_9_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_B_LEVEL_9_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_10_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_10_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_10_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_10_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISC_C_LEVEL_1_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISC_C_LEVEL_1_QTY
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_QTY_SOLD_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_QTY_SOLD_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIOR_YR_SALES_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIOR_YR_SALES_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PURCHASE_NOMINAL_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPURCHASE_NOMINAL_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PURCHASE_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPURCHASE_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_ALLOCATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_ALLOCATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_IN_STOCKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_IN_STOCK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_LAST_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_LAST_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_LAST_STOCK_TAKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_LAST_STOCK_TAKE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_ON_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_ON_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_REORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_REORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_REORDER_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_REORDER_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTY_SOLD_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_SOLD_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECORD_CREATE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_CREATE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECORD_DELETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_DELETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECORD_MODIFY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_MODIFY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_FUTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_FUTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_MTH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_MTH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STOCK_CATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCK_CAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STOCK_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCK_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STOCK_TAKE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCK_TAKE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUPPLIER_PART_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUPPLIER_PART_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNIT_OF_SALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_OF_SALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNIT_WEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_WEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_IMAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_IMAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_LONGDESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_LONGDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_PUBLISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_PUBLISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_SPECIAL_OFFERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_SPECIAL_OFFER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockRecordRow
            Get
                Return CType(Me.Rows(index),StockRecordRow)
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnASSEMBLY_LEVEL = MyBase.Columns("ASSEMBLY_LEVEL")
            Me.columnAVERAGE_COST_PRICE = MyBase.Columns("AVERAGE_COST_PRICE")
            Me.columnBUDGET_QTY_SOLD_BF = MyBase.Columns("BUDGET_QTY_SOLD_BF")
            Me.columnBUDGET_QTY_SOLD_FUTURE = MyBase.Columns("BUDGET_QTY_SOLD_FUTURE")
            Me.columnBUDGET_QTY_SOLD_MTH1 = MyBase.Columns("BUDGET_QTY_SOLD_MTH1")
            Me.columnBUDGET_QTY_SOLD_MTH10 = MyBase.Columns("BUDGET_QTY_SOLD_MTH10")
            Me.columnBUDGET_QTY_SOLD_MTH11 = MyBase.Columns("BUDGET_QTY_SOLD_MTH11")
            Me.columnBUDGET_QTY_SOLD_MTH12 = MyBase.Columns("BUDGET_QTY_SOLD_MTH12")
            Me.columnBUDGET_QTY_SOLD_MTH2 = MyBase.Columns("BUDGET_QTY_SOLD_MTH2")
            Me.columnBUDGET_QTY_SOLD_MTH3 = MyBase.Columns("BUDGET_QTY_SOLD_MTH3")
            Me.columnBUDGET_QTY_SOLD_MTH4 = MyBase.Columns("BUDGET_QTY_SOLD_MTH4")
            Me.columnBUDGET_QTY_SOLD_MTH5 = MyBase.Columns("BUDGET_QTY_SOLD_MTH5")
            Me.columnBUDGET_QTY_SOLD_MTH6 = MyBase.Columns("BUDGET_QTY_SOLD_MTH6")
            Me.columnBUDGET_QTY_SOLD_MTH7 = MyBase.Columns("BUDGET_QTY_SOLD_MTH7")
            Me.columnBUDGET_QTY_SOLD_MTH8 = MyBase.Columns("BUDGET_QTY_SOLD_MTH8")
            Me.columnBUDGET_QTY_SOLD_MTH9 = MyBase.Columns("BUDGET_QTY_SOLD_MTH9")
            Me.columnBUDGET_SALES_BF = MyBase.Columns("BUDGET_SALES_BF")
            Me.columnBUDGET_SALES_FUTURE = MyBase.Columns("BUDGET_SALES_FUTURE")
            Me.columnBUDGET_SALES_MTH1 = MyBase.Columns("BUDGET_SALES_MTH1")
            Me.columnBUDGET_SALES_MTH10 = MyBase.Columns("BUDGET_SALES_MTH10")
            Me.columnBUDGET_SALES_MTH11 = MyBase.Columns("BUDGET_SALES_MTH11")
            Me.columnBUDGET_SALES_MTH12 = MyBase.Columns("BUDGET_SALES_MTH12")
            Me.columnBUDGET_SALES_MTH2 = MyBase.Columns("BUDGET_SALES_MTH2")
            Me.columnBUDGET_SALES_MTH3 = MyBase.Columns("BUDGET_SALES_MTH3")
            Me.columnBUDGET_SALES_MTH4 = MyBase.Columns("BUDGET_SALES_MTH4")
            Me.columnBUDGET_SALES_MTH5 = MyBase.Columns("BUDGET_SALES_MTH5")
            Me.columnBUDGET_SALES_MTH6 = MyBase.Columns("BUDGET_SALES_MTH6")
            Me.columnBUDGET_SALES_MTH7 = MyBase.Columns("BUDGET_SALES_MTH7")
            Me.columnBUDGET_SALES_MTH8 = MyBase.Columns("BUDGET_SALES_MTH8")
            Me.columnBUDGET_SALES_MTH9 = MyBase.Columns("BUDGET_SALES_MTH9")
            Me.columnCOMMODITY_CODE = MyBase.Columns("COMMODITY_CODE")
            Me.columnCOMPONENT_CODE_1 = MyBase.Columns("COMPONENT_CODE_1")
            Me.columnCOMPONENT_CODE_2 = MyBase.Columns("COMPONENT_CODE_2")
            Me.columnCOMPONENT_CODE_3 = MyBase.Columns("COMPONENT_CODE_3")
            Me.columnCOMPONENT_CODE_4 = MyBase.Columns("COMPONENT_CODE_4")
            Me.columnCOMPONENT_CODE_5 = MyBase.Columns("COMPONENT_CODE_5")
            Me.columnCOMPONENT_CODE_6 = MyBase.Columns("COMPONENT_CODE_6")
            Me.columnCOMPONENT_CODE_7 = MyBase.Columns("COMPONENT_CODE_7")
            Me.columnCOMPONENT_CODE_8 = MyBase.Columns("COMPONENT_CODE_8")
            Me.columnCOMPONENT_CODE_9 = MyBase.Columns("COMPONENT_CODE_9")
            Me.columnCOMPONENT_CODE_10 = MyBase.Columns("COMPONENT_CODE_10")
            Me.columnCOMPONENT_CODE_11 = MyBase.Columns("COMPONENT_CODE_11")
            Me.columnCOMPONENT_CODE_12 = MyBase.Columns("COMPONENT_CODE_12")
            Me.columnCOMPONENT_CODE_13 = MyBase.Columns("COMPONENT_CODE_13")
            Me.columnCOMPONENT_CODE_14 = MyBase.Columns("COMPONENT_CODE_14")
            Me.columnCOMPONENT_CODE_15 = MyBase.Columns("COMPONENT_CODE_15")
            Me.columnCOMPONENT_CODE_16 = MyBase.Columns("COMPONENT_CODE_16")
            Me.columnCOMPONENT_CODE_17 = MyBase.Columns("COMPONENT_CODE_17")
            Me.columnCOMPONENT_CODE_18 = MyBase.Columns("COMPONENT_CODE_18")
            Me.columnCOMPONENT_CODE_19 = MyBase.Columns("COMPONENT_CODE_19")
            Me.columnCOMPONENT_CODE_20 = MyBase.Columns("COMPONENT_CODE_20")
            Me.columnCOMPONENT_CODE_21 = MyBase.Columns("COMPONENT_CODE_21")
            Me.columnCOMPONENT_CODE_22 = MyBase.Columns("COMPONENT_CODE_22")
            Me.columnCOMPONENT_CODE_23 = MyBase.Columns("COMPONENT_CODE_23")
            Me.columnCOMPONENT_CODE_24 = MyBase.Columns("COMPONENT_CODE_24")
            Me.columnCOMPONENT_CODE_25 = MyBase.Columns("COMPONENT_CODE_25")
            Me.columnCOMPONENT_CODE_26 = MyBase.Columns("COMPONENT_CODE_26")
            Me.columnCOMPONENT_CODE_27 = MyBase.Columns("COMPONENT_CODE_27")
            Me.columnCOMPONENT_CODE_28 = MyBase.Columns("COMPONENT_CODE_28")
            Me.columnCOMPONENT_CODE_29 = MyBase.Columns("COMPONENT_CODE_29")
            Me.columnCOMPONENT_CODE_30 = MyBase.Columns("COMPONENT_CODE_30")
            Me.columnCOMPONENT_CODE_31 = MyBase.Columns("COMPONENT_CODE_31")
            Me.columnCOMPONENT_CODE_32 = MyBase.Columns("COMPONENT_CODE_32")
            Me.columnCOMPONENT_CODE_33 = MyBase.Columns("COMPONENT_CODE_33")
            Me.columnCOMPONENT_CODE_34 = MyBase.Columns("COMPONENT_CODE_34")
            Me.columnCOMPONENT_CODE_35 = MyBase.Columns("COMPONENT_CODE_35")
            Me.columnCOMPONENT_CODE_36 = MyBase.Columns("COMPONENT_CODE_36")
            Me.columnCOMPONENT_CODE_37 = MyBase.Columns("COMPONENT_CODE_37")
            Me.columnCOMPONENT_CODE_38 = MyBase.Columns("COMPONENT_CODE_38")
            Me.columnCOMPONENT_CODE_39 = MyBase.Columns("COMPONENT_CODE_39")
            Me.columnCOMPONENT_CODE_40 = MyBase.Columns("COMPONENT_CODE_40")
            Me.columnCOMPONENT_CODE_41 = MyBase.Columns("COMPONENT_CODE_41")
            Me.columnCOMPONENT_CODE_42 = MyBase.Columns("COMPONENT_CODE_42")
            Me.columnCOMPONENT_CODE_43 = MyBase.Columns("COMPONENT_CODE_43")
            Me.columnCOMPONENT_CODE_44 = MyBase.Columns("COMPONENT_CODE_44")
            Me.columnCOMPONENT_CODE_45 = MyBase.Columns("COMPONENT_CODE_45")
            Me.columnCOMPONENT_CODE_46 = MyBase.Columns("COMPONENT_CODE_46")
            Me.columnCOMPONENT_CODE_47 = MyBase.Columns("COMPONENT_CODE_47")
            Me.columnCOMPONENT_CODE_48 = MyBase.Columns("COMPONENT_CODE_48")
            Me.columnCOMPONENT_CODE_49 = MyBase.Columns("COMPONENT_CODE_49")
            Me.columnCOMPONENT_CODE_50 = MyBase.Columns("COMPONENT_CODE_50")
            Me.columnCOMPONENT_QTY_1 = MyBase.Columns("COMPONENT_QTY_1")
            Me.columnCOMPONENT_QTY_2 = MyBase.Columns("COMPONENT_QTY_2")
            Me.columnCOMPONENT_QTY_3 = MyBase.Columns("COMPONENT_QTY_3")
            Me.columnCOMPONENT_QTY_4 = MyBase.Columns("COMPONENT_QTY_4")
            Me.columnCOMPONENT_QTY_5 = MyBase.Columns("COMPONENT_QTY_5")
            Me.columnCOMPONENT_QTY_6 = MyBase.Columns("COMPONENT_QTY_6")
            Me.columnCOMPONENT_QTY_7 = MyBase.Columns("COMPONENT_QTY_7")
            Me.columnCOMPONENT_QTY_8 = MyBase.Columns("COMPONENT_QTY_8")
            Me.columnCOMPONENT_QTY_9 = MyBase.Columns("COMPONENT_QTY_9")
            Me.columnCOMPONENT_QTY_10 = MyBase.Columns("COMPONENT_QTY_10")
            Me.columnCOMPONENT_QTY_11 = MyBase.Columns("COMPONENT_QTY_11")
            Me.columnCOMPONENT_QTY_12 = MyBase.Columns("COMPONENT_QTY_12")
            Me.columnCOMPONENT_QTY_13 = MyBase.Columns("COMPONENT_QTY_13")
            Me.columnCOMPONENT_QTY_14 = MyBase.Columns("COMPONENT_QTY_14")
            Me.columnCOMPONENT_QTY_15 = MyBase.Columns("COMPONENT_QTY_15")
            Me.columnCOMPONENT_QTY_16 = MyBase.Columns("COMPONENT_QTY_16")
            Me.columnCOMPONENT_QTY_17 = MyBase.Columns("COMPONENT_QTY_17")
            Me.columnCOMPONENT_QTY_18 = MyBase.Columns("COMPONENT_QTY_18")
            Me.columnCOMPONENT_QTY_19 = MyBase.Columns("COMPONENT_QTY_19")
            Me.columnCOMPONENT_QTY_20 = MyBase.Columns("COMPONENT_QTY_20")
            Me.columnCOMPONENT_QTY_21 = MyBase.Columns("COMPONENT_QTY_21")
            Me.columnCOMPONENT_QTY_22 = MyBase.Columns("COMPONENT_QTY_22")
            Me.columnCOMPONENT_QTY_23 = MyBase.Columns("COMPONENT_QTY_23")
            Me.columnCOMPONENT_QTY_24 = MyBase.Columns("COMPONENT_QTY_24")
            Me.columnCOMPONENT_QTY_25 = MyBase.Columns("COMPONENT_QTY_25")
            Me.columnCOMPONENT_QTY_26 = MyBase.Columns("COMPONENT_QTY_26")
            Me.columnCOMPONENT_QTY_27 = MyBase.Columns("COMPONENT_QTY_27")
            Me.columnCOMPONENT_QTY_28 = MyBase.Columns("COMPONENT_QTY_28")
            Me.columnCOMPONENT_QTY_29 = MyBase.Columns("COMPONENT_QTY_29")
            Me.columnCOMPONENT_QTY_30 = MyBase.Columns("COMPONENT_QTY_30")
            Me.columnCOMPONENT_QTY_31 = MyBase.Columns("COMPONENT_QTY_31")
            Me.columnCOMPONENT_QTY_32 = MyBase.Columns("COMPONENT_QTY_32")
            Me.columnCOMPONENT_QTY_33 = MyBase.Columns("COMPONENT_QTY_33")
            Me.columnCOMPONENT_QTY_34 = MyBase.Columns("COMPONENT_QTY_34")
            Me.columnCOMPONENT_QTY_35 = MyBase.Columns("COMPONENT_QTY_35")
            Me.columnCOMPONENT_QTY_36 = MyBase.Columns("COMPONENT_QTY_36")
            Me.columnCOMPONENT_QTY_37 = MyBase.Columns("COMPONENT_QTY_37")
            Me.columnCOMPONENT_QTY_38 = MyBase.Columns("COMPONENT_QTY_38")
            Me.columnCOMPONENT_QTY_39 = MyBase.Columns("COMPONENT_QTY_39")
            Me.columnCOMPONENT_QTY_40 = MyBase.Columns("COMPONENT_QTY_40")
            Me.columnCOMPONENT_QTY_41 = MyBase.Columns("COMPONENT_QTY_41")
            Me.columnCOMPONENT_QTY_42 = MyBase.Columns("COMPONENT_QTY_42")
            Me.columnCOMPONENT_QTY_43 = MyBase.Columns("COMPONENT_QTY_43")
            Me.columnCOMPONENT_QTY_44 = MyBase.Columns("COMPONENT_QTY_44")
            Me.columnCOMPONENT_QTY_45 = MyBase.Columns("COMPONENT_QTY_45")
            Me.columnCOMPONENT_QTY_46 = MyBase.Columns("COMPONENT_QTY_46")
            Me.columnCOMPONENT_QTY_47 = MyBase.Columns("COMPONENT_QTY_47")
            Me.columnCOMPONENT_QTY_48 = MyBase.Columns("COMPONENT_QTY_48")
            Me.columnCOMPONENT_QTY_49 = MyBase.Columns("COMPONENT_QTY_49")
            Me.columnCOMPONENT_QTY_50 = MyBase.Columns("COMPONENT_QTY_50")
            Me.columnCOST_BF = MyBase.Columns("COST_BF")
            Me.columnCOST_FUTURE = MyBase.Columns("COST_FUTURE")
            Me.columnCOST_MTH1 = MyBase.Columns("COST_MTH1")
            Me.columnCOST_MTH10 = MyBase.Columns("COST_MTH10")
            Me.columnCOST_MTH11 = MyBase.Columns("COST_MTH11")
            Me.columnCOST_MTH12 = MyBase.Columns("COST_MTH12")
            Me.columnCOST_MTH2 = MyBase.Columns("COST_MTH2")
            Me.columnCOST_MTH3 = MyBase.Columns("COST_MTH3")
            Me.columnCOST_MTH4 = MyBase.Columns("COST_MTH4")
            Me.columnCOST_MTH5 = MyBase.Columns("COST_MTH5")
            Me.columnCOST_MTH6 = MyBase.Columns("COST_MTH6")
            Me.columnCOST_MTH7 = MyBase.Columns("COST_MTH7")
            Me.columnCOST_MTH8 = MyBase.Columns("COST_MTH8")
            Me.columnCOST_MTH9 = MyBase.Columns("COST_MTH9")
            Me.columnCUSTOM_1 = MyBase.Columns("CUSTOM_1")
            Me.columnCUSTOM_2 = MyBase.Columns("CUSTOM_2")
            Me.columnCUSTOM_3 = MyBase.Columns("CUSTOM_3")
            Me.columnDELETED_FLAG = MyBase.Columns("DELETED_FLAG")
            Me.columnDEPT_NUMBER = MyBase.Columns("DEPT_NUMBER")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnDISC_A_LEVEL_10_QTY = MyBase.Columns("DISC_A_LEVEL_10_QTY")
            Me.columnDISC_A_LEVEL_10_RATE = MyBase.Columns("DISC_A_LEVEL_10_RATE")
            Me.columnDISC_A_LEVEL_1_QTY = MyBase.Columns("DISC_A_LEVEL_1_QTY")
            Me.columnDISC_A_LEVEL_1_RATE = MyBase.Columns("DISC_A_LEVEL_1_RATE")
            Me.columnDISC_A_LEVEL_2_QTY = MyBase.Columns("DISC_A_LEVEL_2_QTY")
            Me.columnDISC_A_LEVEL_2_RATE = MyBase.Columns("DISC_A_LEVEL_2_RATE")
            Me.columnDISC_A_LEVEL_3_QTY = MyBase.Columns("DISC_A_LEVEL_3_QTY")
            Me.columnDISC_A_LEVEL_3_RATE = MyBase.Columns("DISC_A_LEVEL_3_RATE")
            Me.columnDISC_A_LEVEL_4_QTY = MyBase.Columns("DISC_A_LEVEL_4_QTY")
            Me.columnDISC_A_LEVEL_4_RATE = MyBase.Columns("DISC_A_LEVEL_4_RATE")
            Me.columnDISC_A_LEVEL_5_QTY = MyBase.Columns("DISC_A_LEVEL_5_QTY")
            Me.columnDISC_A_LEVEL_5_RATE = MyBase.Columns("DISC_A_LEVEL_5_RATE")
            Me.columnDISC_A_LEVEL_6_QTY = MyBase.Columns("DISC_A_LEVEL_6_QTY")
            Me.columnDISC_A_LEVEL_6_RATE = MyBase.Columns("DISC_A_LEVEL_6_RATE")
            Me.columnDISC_A_LEVEL_7_QTY = MyBase.Columns("DISC_A_LEVEL_7_QTY")
            Me.columnDISC_A_LEVEL_7_RATE = MyBase.Columns("DISC_A_LEVEL_7_RATE")
            Me.columnDISC_A_LEVEL_8_QTY = MyBase.Columns("DISC_A_LEVEL_8_QTY")
            Me.columnDISC_A_LEVEL_8_RATE = MyBase.Columns("DISC_A_LEVEL_8_RATE")
            Me.columnDISC_A_LEVEL_9_QTY = MyBase.Columns("DISC_A_LEVEL_9_QTY")
            Me.columnDISC_A_LEVEL_9_RATE = MyBase.Columns("DISC_A_LEVEL_9_RATE")
            Me.columnDISC_B_LEVEL_10_QTY = MyBase.Columns("DISC_B_LEVEL_10_QTY")
            Me.columnDISC_B_LEVEL_10_RATE = MyBase.Columns("DISC_B_LEVEL_10_RATE")
            Me.columnDISC_B_LEVEL_1_QTY = MyBase.Columns("DISC_B_LEVEL_1_QTY")
            Me.columnDISC_B_LEVEL_1_RATE = MyBase.Columns("DISC_B_LEVEL_1_RATE")
            Me.columnDISC_B_LEVEL_2_QTY = MyBase.Columns("DISC_B_LEVEL_2_QTY")
            Me.columnDISC_B_LEVEL_2_RATE = MyBase.Columns("DISC_B_LEVEL_2_RATE")
            Me.columnDISC_B_LEVEL_3_QTY = MyBase.Columns("DISC_B_LEVEL_3_QTY")
            Me.columnDISC_B_LEVEL_3_RATE = MyBase.Columns("DISC_B_LEVEL_3_RATE")
            Me.columnDISC_B_LEVEL_4_QTY = MyBase.Columns("DISC_B_LEVEL_4_QTY")
            Me.columnDISC_B_LEVEL_4_RATE = MyBase.Columns("DISC_B_LEVEL_4_RATE")
            Me.columnDISC_B_LEVEL_5_QTY = MyBase.Columns("DISC_B_LEVEL_5_QTY")
            Me.columnDISC_B_LEVEL_5_RATE = MyBase.Columns("DISC_B_LEVEL_5_RATE")
            Me.columnDISC_B_LEVEL_6_QTY = MyBase.Columns("DISC_B_LEVEL_6_QTY")
            Me.columnDISC_B_LEVEL_6_RATE = MyBase.Columns("DISC_B_LEVEL_6_RATE")
            Me.columnDISC_B_LEVEL_7_QTY = MyBase.Columns("DISC_B_LEVEL_7_QTY")
            Me.columnDISC_B_LEVEL_7_RATE = MyBase.Columns("DISC_B_LEVEL_7_RATE")
            Me.columnDISC_B_LEVEL_8_QTY = MyBase.Columns("DISC_B_LEVEL_8_QTY")
            Me.columnDISC_B_LEVEL_8_RATE = MyBase.Columns("DISC_B_LEVEL_8_RATE")
            Me.columnDISC_B_LEVEL_9_QTY = MyBase.Columns("DISC_B_LEVEL_9_QTY")
            Me.columnDISC_B_LEVEL_9_RATE = MyBase.Columns("DISC_B_LEVEL_9_RATE")
            Me.columnDISC_C_LEVEL_10_QTY = MyBase.Columns("DISC_C_LEVEL_10_QTY")
            Me.columnDISC_C_LEVEL_10_RATE = MyBase.Columns("DISC_C_LEVEL_10_RATE")
            Me.columnDISC_C_LEVEL_1_QTY = MyBase.Columns("DISC_C_LEVEL_1_QTY")
            Me.columnDISC_C_LEVEL_1_RATE = MyBase.Columns("DISC_C_LEVEL_1_RATE")
            Me.columnDISC_C_LEVEL_2_QTY = MyBase.Columns("DISC_C_LEVEL_2_QTY")
            Me.columnDISC_C_LEVEL_2_RATE = MyBase.Columns("DISC_C_LEVEL_2_RATE")
            Me.columnDISC_C_LEVEL_3_QTY = MyBase.Columns("DISC_C_LEVEL_3_QTY")
            Me.columnDISC_C_LEVEL_3_RATE = MyBase.Columns("DISC_C_LEVEL_3_RATE")
            Me.columnDISC_C_LEVEL_4_QTY = MyBase.Columns("DISC_C_LEVEL_4_QTY")
            Me.columnDISC_C_LEVEL_4_RATE = MyBase.Columns("DISC_C_LEVEL_4_RATE")
            Me.columnDISC_C_LEVEL_5_QTY = MyBase.Columns("DISC_C_LEVEL_5_QTY")
            Me.columnDISC_C_LEVEL_5_RATE = MyBase.Columns("DISC_C_LEVEL_5_RATE")
            Me.columnDISC_C_LEVEL_6_QTY = MyBase.Columns("DISC_C_LEVEL_6_QTY")
            Me.columnDISC_C_LEVEL_6_RATE = MyBase.Columns("DISC_C_LEVEL_6_RATE")
            Me.columnDISC_C_LEVEL_7_QTY = MyBase.Columns("DISC_C_LEVEL_7_QTY")
            Me.columnDISC_C_LEVEL_7_RATE = MyBase.Columns("DISC_C_LEVEL_7_RATE")
            Me.columnDISC_C_LEVEL_8_QTY = MyBase.Columns("DISC_C_LEVEL_8_QTY")
            Me.columnDISC_C_LEVEL_8_RATE = MyBase.Columns("DISC_C_LEVEL_8_RATE")
            Me.columnDISC_C_LEVEL_9_QTY = MyBase.Columns("DISC_C_LEVEL_9_QTY")
            Me.columnDISC_C_LEVEL_9_RATE = MyBase.Columns("DISC_C_LEVEL_9_RATE")
            Me.columnDISC_D_LEVEL_10_QTY = MyBase.Columns("DISC_D_LEVEL_10_QTY")
            Me.columnDISC_D_LEVEL_10_RATE = MyBase.Columns("DISC_D_LEVEL_10_RATE")
            Me.columnDISC_D_LEVEL_1_QTY = MyBase.Columns("DISC_D_LEVEL_1_QTY")
            Me.columnDISC_D_LEVEL_1_RATE = MyBase.Columns("DISC_D_LEVEL_1_RATE")
            Me.columnDISC_D_LEVEL_2_QTY = MyBase.Columns("DISC_D_LEVEL_2_QTY")
            Me.columnDISC_D_LEVEL_2_RATE = MyBase.Columns("DISC_D_LEVEL_2_RATE")
            Me.columnDISC_D_LEVEL_3_QTY = MyBase.Columns("DISC_D_LEVEL_3_QTY")
            Me.columnDISC_D_LEVEL_3_RATE = MyBase.Columns("DISC_D_LEVEL_3_RATE")
            Me.columnDISC_D_LEVEL_4_QTY = MyBase.Columns("DISC_D_LEVEL_4_QTY")
            Me.columnDISC_D_LEVEL_4_RATE = MyBase.Columns("DISC_D_LEVEL_4_RATE")
            Me.columnDISC_D_LEVEL_5_QTY = MyBase.Columns("DISC_D_LEVEL_5_QTY")
            Me.columnDISC_D_LEVEL_5_RATE = MyBase.Columns("DISC_D_LEVEL_5_RATE")
            Me.columnDISC_D_LEVEL_6_QTY = MyBase.Columns("DISC_D_LEVEL_6_QTY")
            Me.columnDISC_D_LEVEL_6_RATE = MyBase.Columns("DISC_D_LEVEL_6_RATE")
            Me.columnDISC_D_LEVEL_7_QTY = MyBase.Columns("DISC_D_LEVEL_7_QTY")
            Me.columnDISC_D_LEVEL_7_RATE = MyBase.Columns("DISC_D_LEVEL_7_RATE")
            Me.columnDISC_D_LEVEL_8_QTY = MyBase.Columns("DISC_D_LEVEL_8_QTY")
            Me.columnDISC_D_LEVEL_8_RATE = MyBase.Columns("DISC_D_LEVEL_8_RATE")
            Me.columnDISC_D_LEVEL_9_QTY = MyBase.Columns("DISC_D_LEVEL_9_QTY")
            Me.columnDISC_D_LEVEL_9_RATE = MyBase.Columns("DISC_D_LEVEL_9_RATE")
            Me.columnDISC_E_LEVEL_10_QTY = MyBase.Columns("DISC_E_LEVEL_10_QTY")
            Me.columnDISC_E_LEVEL_10_RATE = MyBase.Columns("DISC_E_LEVEL_10_RATE")
            Me.columnDISC_E_LEVEL_1_QTY = MyBase.Columns("DISC_E_LEVEL_1_QTY")
            Me.columnDISC_E_LEVEL_1_RATE = MyBase.Columns("DISC_E_LEVEL_1_RATE")
            Me.columnDISC_E_LEVEL_2_QTY = MyBase.Columns("DISC_E_LEVEL_2_QTY")
            Me.columnDISC_E_LEVEL_2_RATE = MyBase.Columns("DISC_E_LEVEL_2_RATE")
            Me.columnDISC_E_LEVEL_3_QTY = MyBase.Columns("DISC_E_LEVEL_3_QTY")
            Me.columnDISC_E_LEVEL_3_RATE = MyBase.Columns("DISC_E_LEVEL_3_RATE")
            Me.columnDISC_E_LEVEL_4_QTY = MyBase.Columns("DISC_E_LEVEL_4_QTY")
            Me.columnDISC_E_LEVEL_4_RATE = MyBase.Columns("DISC_E_LEVEL_4_RATE")
            Me.columnDISC_E_LEVEL_5_QTY = MyBase.Columns("DISC_E_LEVEL_5_QTY")
            Me.columnDISC_E_LEVEL_5_RATE = MyBase.Columns("DISC_E_LEVEL_5_RATE")
            Me.columnDISC_E_LEVEL_6_QTY = MyBase.Columns("DISC_E_LEVEL_6_QTY")
            Me.columnDISC_E_LEVEL_6_RATE = MyBase.Columns("DISC_E_LEVEL_6_RATE")
            Me.columnDISC_E_LEVEL_7_QTY = MyBase.Columns("DISC_E_LEVEL_7_QTY")
            Me.columnDISC_E_LEVEL_7_RATE = MyBase.Columns("DISC_E_LEVEL_7_RATE")
            Me.columnDISC_E_LEVEL_8_QTY = MyBase.Columns("DISC_E_LEVEL_8_QTY")
            Me.columnDISC_E_LEVEL_8_RATE = MyBase.Columns("DISC_E_LEVEL_8_RATE")
            Me.columnDISC_E_LEVEL_9_QTY = MyBase.Columns("DISC_E_LEVEL_9_QTY")
            Me.columnDISC_E_LEVEL_9_RATE = MyBase.Columns("DISC_E_LEVEL_9_RATE")
            Me.columnEXTERNAL_USAGE = MyBase.Columns("EXTERNAL_USAGE")
            Me.columnFIRST_TRAN = MyBase.Columns("FIRST_TRAN")
            Me.columnIGNORE_STK_LVL_FLAG = MyBase.Columns("IGNORE_STK_LVL_FLAG")
            Me.columnINTRASTAT_COMMODITY_CODE = MyBase.Columns("INTRASTAT_COMMODITY_CODE")
            Me.columnITEM_TYPE = MyBase.Columns("ITEM_TYPE")
            Me.columnLAST_COST_DISCOUNT = MyBase.Columns("LAST_COST_DISCOUNT")
            Me.columnLAST_ORDER_QUANTITY = MyBase.Columns("LAST_ORDER_QUANTITY")
            Me.columnLAST_PURCHASE_DATE = MyBase.Columns("LAST_PURCHASE_DATE")
            Me.columnLAST_PURCHASE_PRICE = MyBase.Columns("LAST_PURCHASE_PRICE")
            Me.columnLAST_SALE_DATE = MyBase.Columns("LAST_SALE_DATE")
            Me.columnLAST_TRAN = MyBase.Columns("LAST_TRAN")
            Me.columnLAST_UPDATED = MyBase.Columns("LAST_UPDATED")
            Me.columnLINK_LEVEL = MyBase.Columns("LINK_LEVEL")
            Me.columnLOCATION = MyBase.Columns("LOCATION")
            Me.columnNO_OF_TRAN = MyBase.Columns("NO_OF_TRAN")
            Me.columnNOMINAL_CODE = MyBase.Columns("NOMINAL_CODE")
            Me.columnPRIOR_YR_COST_BF = MyBase.Columns("PRIOR_YR_COST_BF")
            Me.columnPRIOR_YR_COST_FUTURE = MyBase.Columns("PRIOR_YR_COST_FUTURE")
            Me.columnPRIOR_YR_COST_MTH1 = MyBase.Columns("PRIOR_YR_COST_MTH1")
            Me.columnPRIOR_YR_COST_MTH10 = MyBase.Columns("PRIOR_YR_COST_MTH10")
            Me.columnPRIOR_YR_COST_MTH11 = MyBase.Columns("PRIOR_YR_COST_MTH11")
            Me.columnPRIOR_YR_COST_MTH12 = MyBase.Columns("PRIOR_YR_COST_MTH12")
            Me.columnPRIOR_YR_COST_MTH2 = MyBase.Columns("PRIOR_YR_COST_MTH2")
            Me.columnPRIOR_YR_COST_MTH3 = MyBase.Columns("PRIOR_YR_COST_MTH3")
            Me.columnPRIOR_YR_COST_MTH4 = MyBase.Columns("PRIOR_YR_COST_MTH4")
            Me.columnPRIOR_YR_COST_MTH5 = MyBase.Columns("PRIOR_YR_COST_MTH5")
            Me.columnPRIOR_YR_COST_MTH6 = MyBase.Columns("PRIOR_YR_COST_MTH6")
            Me.columnPRIOR_YR_COST_MTH7 = MyBase.Columns("PRIOR_YR_COST_MTH7")
            Me.columnPRIOR_YR_COST_MTH8 = MyBase.Columns("PRIOR_YR_COST_MTH8")
            Me.columnPRIOR_YR_COST_MTH9 = MyBase.Columns("PRIOR_YR_COST_MTH9")
            Me.columnPRIOR_YR_QTY_SOLD_BF = MyBase.Columns("PRIOR_YR_QTY_SOLD_BF")
            Me.columnPRIOR_YR_QTY_SOLD_FUTURE = MyBase.Columns("PRIOR_YR_QTY_SOLD_FUTURE")
            Me.columnPRIOR_YR_QTY_SOLD_MTH1 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH1")
            Me.columnPRIOR_YR_QTY_SOLD_MTH10 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH10")
            Me.columnPRIOR_YR_QTY_SOLD_MTH11 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH11")
            Me.columnPRIOR_YR_QTY_SOLD_MTH12 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH12")
            Me.columnPRIOR_YR_QTY_SOLD_MTH2 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH2")
            Me.columnPRIOR_YR_QTY_SOLD_MTH3 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH3")
            Me.columnPRIOR_YR_QTY_SOLD_MTH4 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH4")
            Me.columnPRIOR_YR_QTY_SOLD_MTH5 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH5")
            Me.columnPRIOR_YR_QTY_SOLD_MTH6 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH6")
            Me.columnPRIOR_YR_QTY_SOLD_MTH7 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH7")
            Me.columnPRIOR_YR_QTY_SOLD_MTH8 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH8")
            Me.columnPRIOR_YR_QTY_SOLD_MTH9 = MyBase.Columns("PRIOR_YR_QTY_SOLD_MTH9")
            Me.columnPRIOR_YR_SALES_BF = MyBase.Columns("PRIOR_YR_SALES_BF")
            Me.columnPRIOR_YR_SALES_FUTURE = MyBase.Columns("PRIOR_YR_SALES_FUTURE")
            Me.columnPRIOR_YR_SALES_MTH1 = MyBase.Columns("PRIOR_YR_SALES_MTH1")
            Me.columnPRIOR_YR_SALES_MTH10 = MyBase.Columns("PRIOR_YR_SALES_MTH10")
            Me.columnPRIOR_YR_SALES_MTH11 = MyBase.Columns("PRIOR_YR_SALES_MTH11")
            Me.columnPRIOR_YR_SALES_MTH12 = MyBase.Columns("PRIOR_YR_SALES_MTH12")
            Me.columnPRIOR_YR_SALES_MTH2 = MyBase.Columns("PRIOR_YR_SALES_MTH2")
            Me.columnPRIOR_YR_SALES_MTH3 = MyBase.Columns("PRIOR_YR_SALES_MTH3")
            Me.columnPRIOR_YR_SALES_MTH4 = MyBase.Columns("PRIOR_YR_SALES_MTH4")
            Me.columnPRIOR_YR_SALES_MTH5 = MyBase.Columns("PRIOR_YR_SALES_MTH5")
            Me.columnPRIOR_YR_SALES_MTH6 = MyBase.Columns("PRIOR_YR_SALES_MTH6")
            Me.columnPRIOR_YR_SALES_MTH7 = MyBase.Columns("PRIOR_YR_SALES_MTH7")
            Me.columnPRIOR_YR_SALES_MTH8 = MyBase.Columns("PRIOR_YR_SALES_MTH8")
            Me.columnPRIOR_YR_SALES_MTH9 = MyBase.Columns("PRIOR_YR_SALES_MTH9")
            Me.columnPURCHASE_NOMINAL_CODE = MyBase.Columns("PURCHASE_NOMINAL_CODE")
            Me.columnPURCHASE_REF = MyBase.Columns("PURCHASE_REF")
            Me.columnQTY_ALLOCATED = MyBase.Columns("QTY_ALLOCATED")
            Me.columnQTY_IN_STOCK = MyBase.Columns("QTY_IN_STOCK")
            Me.columnQTY_LAST_ORDER = MyBase.Columns("QTY_LAST_ORDER")
            Me.columnQTY_LAST_STOCK_TAKE = MyBase.Columns("QTY_LAST_STOCK_TAKE")
            Me.columnQTY_ON_ORDER = MyBase.Columns("QTY_ON_ORDER")
            Me.columnQTY_REORDER = MyBase.Columns("QTY_REORDER")
            Me.columnQTY_REORDER_LEVEL = MyBase.Columns("QTY_REORDER_LEVEL")
            Me.columnQTY_SOLD_BF = MyBase.Columns("QTY_SOLD_BF")
            Me.columnQTY_SOLD_FUTURE = MyBase.Columns("QTY_SOLD_FUTURE")
            Me.columnQTY_SOLD_MTH1 = MyBase.Columns("QTY_SOLD_MTH1")
            Me.columnQTY_SOLD_MTH10 = MyBase.Columns("QTY_SOLD_MTH10")
            Me.columnQTY_SOLD_MTH11 = MyBase.Columns("QTY_SOLD_MTH11")
            Me.columnQTY_SOLD_MTH12 = MyBase.Columns("QTY_SOLD_MTH12")
            Me.columnQTY_SOLD_MTH2 = MyBase.Columns("QTY_SOLD_MTH2")
            Me.columnQTY_SOLD_MTH3 = MyBase.Columns("QTY_SOLD_MTH3")
            Me.columnQTY_SOLD_MTH4 = MyBase.Columns("QTY_SOLD_MTH4")
            Me.columnQTY_SOLD_MTH5 = MyBase.Columns("QTY_SOLD_MTH5")
            Me.columnQTY_SOLD_MTH6 = MyBase.Columns("QTY_SOLD_MTH6")
            Me.columnQTY_SOLD_MTH7 = MyBase.Columns("QTY_SOLD_MTH7")
            Me.columnQTY_SOLD_MTH8 = MyBase.Columns("QTY_SOLD_MTH8")
            Me.columnQTY_SOLD_MTH9 = MyBase.Columns("QTY_SOLD_MTH9")
            Me.columnRECORD_CREATE_DATE = MyBase.Columns("RECORD_CREATE_DATE")
            Me.columnRECORD_DELETED = MyBase.Columns("RECORD_DELETED")
            Me.columnRECORD_MODIFY_DATE = MyBase.Columns("RECORD_MODIFY_DATE")
            Me.columnSALES_BF = MyBase.Columns("SALES_BF")
            Me.columnSALES_FUTURE = MyBase.Columns("SALES_FUTURE")
            Me.columnSALES_MTH1 = MyBase.Columns("SALES_MTH1")
            Me.columnSALES_MTH10 = MyBase.Columns("SALES_MTH10")
            Me.columnSALES_MTH11 = MyBase.Columns("SALES_MTH11")
            Me.columnSALES_MTH12 = MyBase.Columns("SALES_MTH12")
            Me.columnSALES_MTH2 = MyBase.Columns("SALES_MTH2")
            Me.columnSALES_MTH3 = MyBase.Columns("SALES_MTH3")
            Me.columnSALES_MTH4 = MyBase.Columns("SALES_MTH4")
            Me.columnSALES_MTH5 = MyBase.Columns("SALES_MTH5")
            Me.columnSALES_MTH6 = MyBase.Columns("SALES_MTH6")
            Me.columnSALES_MTH7 = MyBase.Columns("SALES_MTH7")
            Me.columnSALES_MTH8 = MyBase.Columns("SALES_MTH8")
            Me.columnSALES_MTH9 = MyBase.Columns("SALES_MTH9")
            Me.columnSALES_PRICE = MyBase.Columns("SALES_PRICE")
            Me.columnSTOCK_CAT = MyBase.Columns("STOCK_CAT")
            Me.columnSTOCK_CODE = MyBase.Columns("STOCK_CODE")
            Me.columnSTOCK_TAKE_DATE = MyBase.Columns("STOCK_TAKE_DATE")
            Me.columnSUPPLIER_PART_NUMBER = MyBase.Columns("SUPPLIER_PART_NUMBER")
            Me.columnTAX_CODE = MyBase.Columns("TAX_CODE")
            Me.columnUNIT_OF_SALE = MyBase.Columns("UNIT_OF_SALE")
            Me.columnUNIT_WEIGHT = MyBase.Columns("UNIT_WEIGHT")
            Me.columnWEB_DESCRIPTION = MyBase.Columns("WEB_DESCRIPTION")
            Me.columnWEB_IMAGE = MyBase.Columns("WEB_IMAGE")
            Me.columnWEB_LONGDESCRIPTION = MyBase.Columns("WEB_LONGDESCRIPTION")
            Me.columnWEB_PUBLISH = MyBase.Columns("WEB_PUBLISH")
            Me.columnWEB_SPECIAL_OFFER = MyBase.Columns("WEB_SPECIAL_OFFER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnASSEMBLY_LEVEL = New Global.System.Data.DataColumn("ASSEMBLY_LEVEL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSEMBLY_LEVEL)
            Me.columnAVERAGE_COST_PRICE = New Global.System.Data.DataColumn("AVERAGE_COST_PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVERAGE_COST_PRICE)
            Me.columnBUDGET_QTY_SOLD_BF = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_BF)
            Me.columnBUDGET_QTY_SOLD_FUTURE = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_FUTURE)
            Me.columnBUDGET_QTY_SOLD_MTH1 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH1)
            Me.columnBUDGET_QTY_SOLD_MTH10 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH10)
            Me.columnBUDGET_QTY_SOLD_MTH11 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH11)
            Me.columnBUDGET_QTY_SOLD_MTH12 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH12)
            Me.columnBUDGET_QTY_SOLD_MTH2 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH2)
            Me.columnBUDGET_QTY_SOLD_MTH3 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH3)
            Me.columnBUDGET_QTY_SOLD_MTH4 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH4)
            Me.columnBUDGET_QTY_SOLD_MTH5 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH5)
            Me.columnBUDGET_QTY_SOLD_MTH6 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH6)
            Me.columnBUDGET_QTY_SOLD_MTH7 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH7)
            Me.columnBUDGET_QTY_SOLD_MTH8 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH8)
            Me.columnBUDGET_QTY_SOLD_MTH9 = New Global.System.Data.DataColumn("BUDGET_QTY_SOLD_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_QTY_SOLD_MTH9)
            Me.columnBUDGET_SALES_BF = New Global.System.Data.DataColumn("BUDGET_SALES_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_BF)
            Me.columnBUDGET_SALES_FUTURE = New Global.System.Data.DataColumn("BUDGET_SALES_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_FUTURE)
            Me.columnBUDGET_SALES_MTH1 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH1)
            Me.columnBUDGET_SALES_MTH10 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH10)
            Me.columnBUDGET_SALES_MTH11 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH11)
            Me.columnBUDGET_SALES_MTH12 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH12)
            Me.columnBUDGET_SALES_MTH2 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH2)
            Me.columnBUDGET_SALES_MTH3 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH3)
            Me.columnBUDGET_SALES_MTH4 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH4)
            Me.columnBUDGET_SALES_MTH5 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH5)
            Me.columnBUDGET_SALES_MTH6 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH6)
            Me.columnBUDGET_SALES_MTH7 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH7)
            Me.columnBUDGET_SALES_MTH8 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH8)
            Me.columnBUDGET_SALES_MTH9 = New Global.System.Data.DataColumn("BUDGET_SALES_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_SALES_MTH9)
            Me.columnCOMMODITY_CODE = New Global.System.Data.DataColumn("COMMODITY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMODITY_CODE)
            Me.columnCOMPONENT_CODE_1 = New Global.System.Data.DataColumn("COMPONENT_CODE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_1)
            Me.columnCOMPONENT_CODE_2 = New Global.System.Data.DataColumn("COMPONENT_CODE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_2)
            Me.columnCOMPONENT_CODE_3 = New Global.System.Data.DataColumn("COMPONENT_CODE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_3)
            Me.columnCOMPONENT_CODE_4 = New Global.System.Data.DataColumn("COMPONENT_CODE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_4)
            Me.columnCOMPONENT_CODE_5 = New Global.System.Data.DataColumn("COMPONENT_CODE_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_5)
            Me.columnCOMPONENT_CODE_6 = New Global.System.Data.DataColumn("COMPONENT_CODE_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_6)
            Me.columnCOMPONENT_CODE_7 = New Global.System.Data.DataColumn("COMPONENT_CODE_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_7)
            Me.columnCOMPONENT_CODE_8 = New Global.System.Data.DataColumn("COMPONENT_CODE_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_8)
            Me.columnCOMPONENT_CODE_9 = New Global.System.Data.DataColumn("COMPONENT_CODE_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_9)
            Me.columnCOMPONENT_CODE_10 = New Global.System.Data.DataColumn("COMPONENT_CODE_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_10)
            Me.columnCOMPONENT_CODE_11 = New Global.System.Data.DataColumn("COMPONENT_CODE_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_11)
            Me.columnCOMPONENT_CODE_12 = New Global.System.Data.DataColumn("COMPONENT_CODE_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_12)
            Me.columnCOMPONENT_CODE_13 = New Global.System.Data.DataColumn("COMPONENT_CODE_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_13)
            Me.columnCOMPONENT_CODE_14 = New Global.System.Data.DataColumn("COMPONENT_CODE_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_14)
            Me.columnCOMPONENT_CODE_15 = New Global.System.Data.DataColumn("COMPONENT_CODE_15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_15)
            Me.columnCOMPONENT_CODE_16 = New Global.System.Data.DataColumn("COMPONENT_CODE_16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_16)
            Me.columnCOMPONENT_CODE_17 = New Global.System.Data.DataColumn("COMPONENT_CODE_17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_17)
            Me.columnCOMPONENT_CODE_18 = New Global.System.Data.DataColumn("COMPONENT_CODE_18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_18)
            Me.columnCOMPONENT_CODE_19 = New Global.System.Data.DataColumn("COMPONENT_CODE_19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_19)
            Me.columnCOMPONENT_CODE_20 = New Global.System.Data.DataColumn("COMPONENT_CODE_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_20)
            Me.columnCOMPONENT_CODE_21 = New Global.System.Data.DataColumn("COMPONENT_CODE_21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_21)
            Me.columnCOMPONENT_CODE_22 = New Global.System.Data.DataColumn("COMPONENT_CODE_22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_22)
            Me.columnCOMPONENT_CODE_23 = New Global.System.Data.DataColumn("COMPONENT_CODE_23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_23)
            Me.columnCOMPONENT_CODE_24 = New Global.System.Data.DataColumn("COMPONENT_CODE_24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_24)
            Me.columnCOMPONENT_CODE_25 = New Global.System.Data.DataColumn("COMPONENT_CODE_25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_25)
            Me.columnCOMPONENT_CODE_26 = New Global.System.Data.DataColumn("COMPONENT_CODE_26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_26)
            Me.columnCOMPONENT_CODE_27 = New Global.System.Data.DataColumn("COMPONENT_CODE_27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_27)
            Me.columnCOMPONENT_CODE_28 = New Global.System.Data.DataColumn("COMPONENT_CODE_28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_28)
            Me.columnCOMPONENT_CODE_29 = New Global.System.Data.DataColumn("COMPONENT_CODE_29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_29)
            Me.columnCOMPONENT_CODE_30 = New Global.System.Data.DataColumn("COMPONENT_CODE_30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_30)
            Me.columnCOMPONENT_CODE_31 = New Global.System.Data.DataColumn("COMPONENT_CODE_31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_31)
            Me.columnCOMPONENT_CODE_32 = New Global.System.Data.DataColumn("COMPONENT_CODE_32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_32)
            Me.columnCOMPONENT_CODE_33 = New Global.System.Data.DataColumn("COMPONENT_CODE_33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_33)
            Me.columnCOMPONENT_CODE_34 = New Global.System.Data.DataColumn("COMPONENT_CODE_34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_34)
            Me.columnCOMPONENT_CODE_35 = New Global.System.Data.DataColumn("COMPONENT_CODE_35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_35)
            Me.columnCOMPONENT_CODE_36 = New Global.System.Data.DataColumn("COMPONENT_CODE_36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_36)
            Me.columnCOMPONENT_CODE_37 = New Global.System.Data.DataColumn("COMPONENT_CODE_37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_37)
            Me.columnCOMPONENT_CODE_38 = New Global.System.Data.DataColumn("COMPONENT_CODE_38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_38)
            Me.columnCOMPONENT_CODE_39 = New Global.System.Data.DataColumn("COMPONENT_CODE_39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_39)
            Me.columnCOMPONENT_CODE_40 = New Global.System.Data.DataColumn("COMPONENT_CODE_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_40)
            Me.columnCOMPONENT_CODE_41 = New Global.System.Data.DataColumn("COMPONENT_CODE_41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_41)
            Me.columnCOMPONENT_CODE_42 = New Global.System.Data.DataColumn("COMPONENT_CODE_42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_42)
            Me.columnCOMPONENT_CODE_43 = New Global.System.Data.DataColumn("COMPONENT_CODE_43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_43)
            Me.columnCOMPONENT_CODE_44 = New Global.System.Data.DataColumn("COMPONENT_CODE_44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_44)
            Me.columnCOMPONENT_CODE_45 = New Global.System.Data.DataColumn("COMPONENT_CODE_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_45)
            Me.columnCOMPONENT_CODE_46 = New Global.System.Data.DataColumn("COMPONENT_CODE_46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_46)
            Me.columnCOMPONENT_CODE_47 = New Global.System.Data.DataColumn("COMPONENT_CODE_47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_47)
            Me.columnCOMPONENT_CODE_48 = New Global.System.Data.DataColumn("COMPONENT_CODE_48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_48)
            Me.columnCOMPONENT_CODE_49 = New Global.System.Data.DataColumn("COMPONENT_CODE_49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_49)
            Me.columnCOMPONENT_CODE_50 = New Global.System.Data.DataColumn("COMPONENT_CODE_50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_CODE_50)
            Me.columnCOMPONENT_QTY_1 = New Global.System.Data.DataColumn("COMPONENT_QTY_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_1)
            Me.columnCOMPONENT_QTY_2 = New Global.System.Data.DataColumn("COMPONENT_QTY_2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_2)
            Me.columnCOMPONENT_QTY_3 = New Global.System.Data.DataColumn("COMPONENT_QTY_3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_3)
            Me.columnCOMPONENT_QTY_4 = New Global.System.Data.DataColumn("COMPONENT_QTY_4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_4)
            Me.columnCOMPONENT_QTY_5 = New Global.System.Data.DataColumn("COMPONENT_QTY_5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_5)
            Me.columnCOMPONENT_QTY_6 = New Global.System.Data.DataColumn("COMPONENT_QTY_6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_6)
            Me.columnCOMPONENT_QTY_7 = New Global.System.Data.DataColumn("COMPONENT_QTY_7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_7)
            Me.columnCOMPONENT_QTY_8 = New Global.System.Data.DataColumn("COMPONENT_QTY_8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_8)
            Me.columnCOMPONENT_QTY_9 = New Global.System.Data.DataColumn("COMPONENT_QTY_9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_9)
            Me.columnCOMPONENT_QTY_10 = New Global.System.Data.DataColumn("COMPONENT_QTY_10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_10)
            Me.columnCOMPONENT_QTY_11 = New Global.System.Data.DataColumn("COMPONENT_QTY_11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_11)
            Me.columnCOMPONENT_QTY_12 = New Global.System.Data.DataColumn("COMPONENT_QTY_12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_12)
            Me.columnCOMPONENT_QTY_13 = New Global.System.Data.DataColumn("COMPONENT_QTY_13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_13)
            Me.columnCOMPONENT_QTY_14 = New Global.System.Data.DataColumn("COMPONENT_QTY_14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_14)
            Me.columnCOMPONENT_QTY_15 = New Global.System.Data.DataColumn("COMPONENT_QTY_15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_15)
            Me.columnCOMPONENT_QTY_16 = New Global.System.Data.DataColumn("COMPONENT_QTY_16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_16)
            Me.columnCOMPONENT_QTY_17 = New Global.System.Data.DataColumn("COMPONENT_QTY_17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_17)
            Me.columnCOMPONENT_QTY_18 = New Global.System.Data.DataColumn("COMPONENT_QTY_18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_18)
            Me.columnCOMPONENT_QTY_19 = New Global.System.Data.DataColumn("COMPONENT_QTY_19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_19)
            Me.columnCOMPONENT_QTY_20 = New Global.System.Data.DataColumn("COMPONENT_QTY_20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_20)
            Me.columnCOMPONENT_QTY_21 = New Global.System.Data.DataColumn("COMPONENT_QTY_21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_21)
            Me.columnCOMPONENT_QTY_22 = New Global.System.Data.DataColumn("COMPONENT_QTY_22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_22)
            Me.columnCOMPONENT_QTY_23 = New Global.System.Data.DataColumn("COMPONENT_QTY_23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_23)
            Me.columnCOMPONENT_QTY_24 = New Global.System.Data.DataColumn("COMPONENT_QTY_24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_24)
            Me.columnCOMPONENT_QTY_25 = New Global.System.Data.DataColumn("COMPONENT_QTY_25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_25)
            Me.columnCOMPONENT_QTY_26 = New Global.System.Data.DataColumn("COMPONENT_QTY_26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_26)
            Me.columnCOMPONENT_QTY_27 = New Global.System.Data.DataColumn("COMPONENT_QTY_27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_27)
            Me.columnCOMPONENT_QTY_28 = New Global.System.Data.DataColumn("COMPONENT_QTY_28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_28)
            Me.columnCOMPONENT_QTY_29 = New Global.System.Data.DataColumn("COMPONENT_QTY_29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_29)
            Me.columnCOMPONENT_QTY_30 = New Global.System.Data.DataColumn("COMPONENT_QTY_30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_30)
            Me.columnCOMPONENT_QTY_31 = New Global.System.Data.DataColumn("COMPONENT_QTY_31", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_31)
            Me.columnCOMPONENT_QTY_32 = New Global.System.Data.DataColumn("COMPONENT_QTY_32", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_32)
            Me.columnCOMPONENT_QTY_33 = New Global.System.Data.DataColumn("COMPONENT_QTY_33", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_33)
            Me.columnCOMPONENT_QTY_34 = New Global.System.Data.DataColumn("COMPONENT_QTY_34", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_34)
            Me.columnCOMPONENT_QTY_35 = New Global.System.Data.DataColumn("COMPONENT_QTY_35", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_35)
            Me.columnCOMPONENT_QTY_36 = New Global.System.Data.DataColumn("COMPONENT_QTY_36", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_36)
            Me.columnCOMPONENT_QTY_37 = New Global.System.Data.DataColumn("COMPONENT_QTY_37", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_37)
            Me.columnCOMPONENT_QTY_38 = New Global.System.Data.DataColumn("COMPONENT_QTY_38", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_38)
            Me.columnCOMPONENT_QTY_39 = New Global.System.Data.DataColumn("COMPONENT_QTY_39", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_39)
            Me.columnCOMPONENT_QTY_40 = New Global.System.Data.DataColumn("COMPONENT_QTY_40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_40)
            Me.columnCOMPONENT_QTY_41 = New Global.System.Data.DataColumn("COMPONENT_QTY_41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_41)
            Me.columnCOMPONENT_QTY_42 = New Global.System.Data.DataColumn("COMPONENT_QTY_42", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_42)
            Me.columnCOMPONENT_QTY_43 = New Global.System.Data.DataColumn("COMPONENT_QTY_43", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_43)
            Me.columnCOMPONENT_QTY_44 = New Global.System.Data.DataColumn("COMPONENT_QTY_44", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_44)
            Me.columnCOMPONENT_QTY_45 = New Global.System.Data.DataColumn("COMPONENT_QTY_45", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_45)
            Me.columnCOMPONENT_QTY_46 = New Global.System.Data.DataColumn("COMPONENT_QTY_46", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_46)
            Me.columnCOMPONENT_QTY_47 = New Global.System.Data.DataColumn("COMPONENT_QTY_47", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_47)
            Me.columnCOMPONENT_QTY_48 = New Global.System.Data.DataColumn("COMPONENT_QTY_48", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_48)
            Me.columnCOMPONENT_QTY_49 = New Global.System.Data.DataColumn("COMPONENT_QTY_49", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_49)
            Me.columnCOMPONENT_QTY_50 = New Global.System.Data.DataColumn("COMPONENT_QTY_50", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPONENT_QTY_50)
            Me.columnCOST_BF = New Global.System.Data.DataColumn("COST_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_BF)
            Me.columnCOST_FUTURE = New Global.System.Data.DataColumn("COST_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_FUTURE)
            Me.columnCOST_MTH1 = New Global.System.Data.DataColumn("COST_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH1)
            Me.columnCOST_MTH10 = New Global.System.Data.DataColumn("COST_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH10)
            Me.columnCOST_MTH11 = New Global.System.Data.DataColumn("COST_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH11)
            Me.columnCOST_MTH12 = New Global.System.Data.DataColumn("COST_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH12)
            Me.columnCOST_MTH2 = New Global.System.Data.DataColumn("COST_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH2)
            Me.columnCOST_MTH3 = New Global.System.Data.DataColumn("COST_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH3)
            Me.columnCOST_MTH4 = New Global.System.Data.DataColumn("COST_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH4)
            Me.columnCOST_MTH5 = New Global.System.Data.DataColumn("COST_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH5)
            Me.columnCOST_MTH6 = New Global.System.Data.DataColumn("COST_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH6)
            Me.columnCOST_MTH7 = New Global.System.Data.DataColumn("COST_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH7)
            Me.columnCOST_MTH8 = New Global.System.Data.DataColumn("COST_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH8)
            Me.columnCOST_MTH9 = New Global.System.Data.DataColumn("COST_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_MTH9)
            Me.columnCUSTOM_1 = New Global.System.Data.DataColumn("CUSTOM_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_1)
            Me.columnCUSTOM_2 = New Global.System.Data.DataColumn("CUSTOM_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_2)
            Me.columnCUSTOM_3 = New Global.System.Data.DataColumn("CUSTOM_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_3)
            Me.columnDELETED_FLAG = New Global.System.Data.DataColumn("DELETED_FLAG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELETED_FLAG)
            Me.columnDEPT_NUMBER = New Global.System.Data.DataColumn("DEPT_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT_NUMBER)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnDISC_A_LEVEL_10_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_10_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_10_QTY)
            Me.columnDISC_A_LEVEL_10_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_10_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_10_RATE)
            Me.columnDISC_A_LEVEL_1_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_1_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_1_QTY)
            Me.columnDISC_A_LEVEL_1_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_1_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_1_RATE)
            Me.columnDISC_A_LEVEL_2_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_2_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_2_QTY)
            Me.columnDISC_A_LEVEL_2_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_2_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_2_RATE)
            Me.columnDISC_A_LEVEL_3_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_3_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_3_QTY)
            Me.columnDISC_A_LEVEL_3_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_3_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_3_RATE)
            Me.columnDISC_A_LEVEL_4_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_4_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_4_QTY)
            Me.columnDISC_A_LEVEL_4_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_4_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_4_RATE)
            Me.columnDISC_A_LEVEL_5_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_5_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_5_QTY)
            Me.columnDISC_A_LEVEL_5_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_5_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_5_RATE)
            Me.columnDISC_A_LEVEL_6_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_6_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_6_QTY)
            Me.columnDISC_A_LEVEL_6_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_6_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_6_RATE)
            Me.columnDISC_A_LEVEL_7_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_7_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_7_QTY)
            Me.columnDISC_A_LEVEL_7_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_7_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_7_RATE)
            Me.columnDISC_A_LEVEL_8_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_8_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_8_QTY)
            Me.columnDISC_A_LEVEL_8_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_8_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_8_RATE)
            Me.columnDISC_A_LEVEL_9_QTY = New Global.System.Data.DataColumn("DISC_A_LEVEL_9_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_9_QTY)
            Me.columnDISC_A_LEVEL_9_RATE = New Global.System.Data.DataColumn("DISC_A_LEVEL_9_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_A_LEVEL_9_RATE)
            Me.columnDISC_B_LEVEL_10_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_10_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_10_QTY)
            Me.columnDISC_B_LEVEL_10_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_10_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_10_RATE)
            Me.columnDISC_B_LEVEL_1_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_1_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_1_QTY)
            Me.columnDISC_B_LEVEL_1_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_1_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_1_RATE)
            Me.columnDISC_B_LEVEL_2_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_2_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_2_QTY)
            Me.columnDISC_B_LEVEL_2_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_2_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_2_RATE)
            Me.columnDISC_B_LEVEL_3_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_3_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_3_QTY)
            Me.columnDISC_B_LEVEL_3_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_3_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_3_RATE)
            Me.columnDISC_B_LEVEL_4_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_4_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_4_QTY)
            Me.columnDISC_B_LEVEL_4_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_4_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_4_RATE)
            Me.columnDISC_B_LEVEL_5_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_5_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_5_QTY)
            Me.columnDISC_B_LEVEL_5_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_5_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_5_RATE)
            Me.columnDISC_B_LEVEL_6_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_6_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_6_QTY)
            Me.columnDISC_B_LEVEL_6_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_6_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_6_RATE)
            Me.columnDISC_B_LEVEL_7_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_7_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_7_QTY)
            Me.columnDISC_B_LEVEL_7_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_7_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_7_RATE)
            Me.columnDISC_B_LEVEL_8_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_8_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_8_QTY)
            Me.columnDISC_B_LEVEL_8_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_8_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_8_RATE)
            Me.columnDISC_B_LEVEL_9_QTY = New Global.System.Data.DataColumn("DISC_B_LEVEL_9_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_9_QTY)
            Me.columnDISC_B_LEVEL_9_RATE = New Global.System.Data.DataColumn("DISC_B_LEVEL_9_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_B_LEVEL_9_RATE)
            Me.columnDISC_C_LEVEL_10_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_10_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_10_QTY)
            Me.columnDISC_C_LEVEL_10_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_10_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_10_RATE)
            Me.columnDISC_C_LEVEL_1_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_1_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_1_QTY)
            Me.columnDISC_C_LEVEL_1_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_1_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_1_RATE)
            Me.columnDISC_C_LEVEL_2_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_2_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_2_QTY)
            Me.columnDISC_C_LEVEL_2_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_2_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_2_RATE)
            Me.columnDISC_C_LEVEL_3_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_3_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_3_QTY)
            Me.columnDISC_C_LEVEL_3_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_3_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_3_RATE)
            Me.columnDISC_C_LEVEL_4_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_4_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_4_QTY)
            Me.columnDISC_C_LEVEL_4_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_4_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_4_RATE)
            Me.columnDISC_C_LEVEL_5_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_5_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_5_QTY)
            Me.columnDISC_C_LEVEL_5_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_5_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_5_RATE)
            Me.columnDISC_C_LEVEL_6_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_6_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_6_QTY)
            Me.columnDISC_C_LEVEL_6_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_6_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_6_RATE)
            Me.columnDISC_C_LEVEL_7_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_7_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_7_QTY)
            Me.columnDISC_C_LEVEL_7_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_7_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_7_RATE)
            Me.columnDISC_C_LEVEL_8_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_8_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_8_QTY)
            Me.columnDISC_C_LEVEL_8_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_8_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_8_RATE)
            Me.columnDISC_C_LEVEL_9_QTY = New Global.System.Data.DataColumn("DISC_C_LEVEL_9_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_9_QTY)
            Me.columnDISC_C_LEVEL_9_RATE = New Global.System.Data.DataColumn("DISC_C_LEVEL_9_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_C_LEVEL_9_RATE)
            Me.columnDISC_D_LEVEL_10_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_10_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_10_QTY)
            Me.columnDISC_D_LEVEL_10_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_10_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_10_RATE)
            Me.columnDISC_D_LEVEL_1_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_1_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_1_QTY)
            Me.columnDISC_D_LEVEL_1_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_1_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_1_RATE)
            Me.columnDISC_D_LEVEL_2_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_2_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_2_QTY)
            Me.columnDISC_D_LEVEL_2_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_2_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_2_RATE)
            Me.columnDISC_D_LEVEL_3_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_3_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_3_QTY)
            Me.columnDISC_D_LEVEL_3_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_3_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_3_RATE)
            Me.columnDISC_D_LEVEL_4_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_4_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_4_QTY)
            Me.columnDISC_D_LEVEL_4_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_4_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_4_RATE)
            Me.columnDISC_D_LEVEL_5_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_5_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_5_QTY)
            Me.columnDISC_D_LEVEL_5_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_5_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_5_RATE)
            Me.columnDISC_D_LEVEL_6_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_6_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_6_QTY)
            Me.columnDISC_D_LEVEL_6_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_6_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_6_RATE)
            Me.columnDISC_D_LEVEL_7_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_7_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_7_QTY)
            Me.columnDISC_D_LEVEL_7_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_7_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_7_RATE)
            Me.columnDISC_D_LEVEL_8_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_8_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_8_QTY)
            Me.columnDISC_D_LEVEL_8_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_8_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_8_RATE)
            Me.columnDISC_D_LEVEL_9_QTY = New Global.System.Data.DataColumn("DISC_D_LEVEL_9_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_9_QTY)
            Me.columnDISC_D_LEVEL_9_RATE = New Global.System.Data.DataColumn("DISC_D_LEVEL_9_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_D_LEVEL_9_RATE)
            Me.columnDISC_E_LEVEL_10_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_10_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_10_QTY)
            Me.columnDISC_E_LEVEL_10_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_10_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_10_RATE)
            Me.columnDISC_E_LEVEL_1_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_1_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_1_QTY)
            Me.columnDISC_E_LEVEL_1_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_1_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_1_RATE)
            Me.columnDISC_E_LEVEL_2_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_2_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_2_QTY)
            Me.columnDISC_E_LEVEL_2_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_2_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_2_RATE)
            Me.columnDISC_E_LEVEL_3_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_3_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_3_QTY)
            Me.columnDISC_E_LEVEL_3_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_3_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_3_RATE)
            Me.columnDISC_E_LEVEL_4_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_4_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_4_QTY)
            Me.columnDISC_E_LEVEL_4_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_4_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_4_RATE)
            Me.columnDISC_E_LEVEL_5_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_5_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_5_QTY)
            Me.columnDISC_E_LEVEL_5_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_5_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_5_RATE)
            Me.columnDISC_E_LEVEL_6_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_6_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_6_QTY)
            Me.columnDISC_E_LEVEL_6_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_6_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_6_RATE)
            Me.columnDISC_E_LEVEL_7_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_7_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_7_QTY)
            Me.columnDISC_E_LEVEL_7_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_7_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_7_RATE)
            Me.columnDISC_E_LEVEL_8_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_8_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_8_QTY)
            Me.columnDISC_E_LEVEL_8_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_8_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_8_RATE)
            Me.columnDISC_E_LEVEL_9_QTY = New Global.System.Data.DataColumn("DISC_E_LEVEL_9_QTY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_9_QTY)
            Me.columnDISC_E_LEVEL_9_RATE = New Global.System.Data.DataColumn("DISC_E_LEVEL_9_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISC_E_LEVEL_9_RATE)
            Me.columnEXTERNAL_USAGE = New Global.System.Data.DataColumn("EXTERNAL_USAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTERNAL_USAGE)
            Me.columnFIRST_TRAN = New Global.System.Data.DataColumn("FIRST_TRAN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_TRAN)
            Me.columnIGNORE_STK_LVL_FLAG = New Global.System.Data.DataColumn("IGNORE_STK_LVL_FLAG", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGNORE_STK_LVL_FLAG)
            Me.columnINTRASTAT_COMMODITY_CODE = New Global.System.Data.DataColumn("INTRASTAT_COMMODITY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTRASTAT_COMMODITY_CODE)
            Me.columnITEM_TYPE = New Global.System.Data.DataColumn("ITEM_TYPE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_TYPE)
            Me.columnLAST_COST_DISCOUNT = New Global.System.Data.DataColumn("LAST_COST_DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_COST_DISCOUNT)
            Me.columnLAST_ORDER_QUANTITY = New Global.System.Data.DataColumn("LAST_ORDER_QUANTITY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_ORDER_QUANTITY)
            Me.columnLAST_PURCHASE_DATE = New Global.System.Data.DataColumn("LAST_PURCHASE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_PURCHASE_DATE)
            Me.columnLAST_PURCHASE_PRICE = New Global.System.Data.DataColumn("LAST_PURCHASE_PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_PURCHASE_PRICE)
            Me.columnLAST_SALE_DATE = New Global.System.Data.DataColumn("LAST_SALE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_SALE_DATE)
            Me.columnLAST_TRAN = New Global.System.Data.DataColumn("LAST_TRAN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_TRAN)
            Me.columnLAST_UPDATED = New Global.System.Data.DataColumn("LAST_UPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_UPDATED)
            Me.columnLINK_LEVEL = New Global.System.Data.DataColumn("LINK_LEVEL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINK_LEVEL)
            Me.columnLOCATION = New Global.System.Data.DataColumn("LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCATION)
            Me.columnNO_OF_TRAN = New Global.System.Data.DataColumn("NO_OF_TRAN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_OF_TRAN)
            Me.columnNOMINAL_CODE = New Global.System.Data.DataColumn("NOMINAL_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMINAL_CODE)
            Me.columnPRIOR_YR_COST_BF = New Global.System.Data.DataColumn("PRIOR_YR_COST_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_BF)
            Me.columnPRIOR_YR_COST_FUTURE = New Global.System.Data.DataColumn("PRIOR_YR_COST_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_FUTURE)
            Me.columnPRIOR_YR_COST_MTH1 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH1)
            Me.columnPRIOR_YR_COST_MTH10 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH10)
            Me.columnPRIOR_YR_COST_MTH11 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH11)
            Me.columnPRIOR_YR_COST_MTH12 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH12)
            Me.columnPRIOR_YR_COST_MTH2 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH2)
            Me.columnPRIOR_YR_COST_MTH3 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH3)
            Me.columnPRIOR_YR_COST_MTH4 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH4)
            Me.columnPRIOR_YR_COST_MTH5 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH5)
            Me.columnPRIOR_YR_COST_MTH6 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH6)
            Me.columnPRIOR_YR_COST_MTH7 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH7)
            Me.columnPRIOR_YR_COST_MTH8 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH8)
            Me.columnPRIOR_YR_COST_MTH9 = New Global.System.Data.DataColumn("PRIOR_YR_COST_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_COST_MTH9)
            Me.columnPRIOR_YR_QTY_SOLD_BF = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_BF)
            Me.columnPRIOR_YR_QTY_SOLD_FUTURE = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_FUTURE)
            Me.columnPRIOR_YR_QTY_SOLD_MTH1 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH1)
            Me.columnPRIOR_YR_QTY_SOLD_MTH10 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH10)
            Me.columnPRIOR_YR_QTY_SOLD_MTH11 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH11)
            Me.columnPRIOR_YR_QTY_SOLD_MTH12 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH12)
            Me.columnPRIOR_YR_QTY_SOLD_MTH2 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH2)
            Me.columnPRIOR_YR_QTY_SOLD_MTH3 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH3)
            Me.columnPRIOR_YR_QTY_SOLD_MTH4 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH4)
            Me.columnPRIOR_YR_QTY_SOLD_MTH5 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH5)
            Me.columnPRIOR_YR_QTY_SOLD_MTH6 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH6)
            Me.columnPRIOR_YR_QTY_SOLD_MTH7 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH7)
            Me.columnPRIOR_YR_QTY_SOLD_MTH8 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH8)
            Me.columnPRIOR_YR_QTY_SOLD_MTH9 = New Global.System.Data.DataColumn("PRIOR_YR_QTY_SOLD_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_QTY_SOLD_MTH9)
            Me.columnPRIOR_YR_SALES_BF = New Global.System.Data.DataColumn("PRIOR_YR_SALES_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_BF)
            Me.columnPRIOR_YR_SALES_FUTURE = New Global.System.Data.DataColumn("PRIOR_YR_SALES_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_FUTURE)
            Me.columnPRIOR_YR_SALES_MTH1 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH1)
            Me.columnPRIOR_YR_SALES_MTH10 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH10)
            Me.columnPRIOR_YR_SALES_MTH11 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH11)
            Me.columnPRIOR_YR_SALES_MTH12 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH12)
            Me.columnPRIOR_YR_SALES_MTH2 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH2)
            Me.columnPRIOR_YR_SALES_MTH3 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH3)
            Me.columnPRIOR_YR_SALES_MTH4 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH4)
            Me.columnPRIOR_YR_SALES_MTH5 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH5)
            Me.columnPRIOR_YR_SALES_MTH6 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH6)
            Me.columnPRIOR_YR_SALES_MTH7 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH7)
            Me.columnPRIOR_YR_SALES_MTH8 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH8)
            Me.columnPRIOR_YR_SALES_MTH9 = New Global.System.Data.DataColumn("PRIOR_YR_SALES_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIOR_YR_SALES_MTH9)
            Me.columnPURCHASE_NOMINAL_CODE = New Global.System.Data.DataColumn("PURCHASE_NOMINAL_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPURCHASE_NOMINAL_CODE)
            Me.columnPURCHASE_REF = New Global.System.Data.DataColumn("PURCHASE_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPURCHASE_REF)
            Me.columnQTY_ALLOCATED = New Global.System.Data.DataColumn("QTY_ALLOCATED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_ALLOCATED)
            Me.columnQTY_IN_STOCK = New Global.System.Data.DataColumn("QTY_IN_STOCK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_IN_STOCK)
            Me.columnQTY_LAST_ORDER = New Global.System.Data.DataColumn("QTY_LAST_ORDER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_LAST_ORDER)
            Me.columnQTY_LAST_STOCK_TAKE = New Global.System.Data.DataColumn("QTY_LAST_STOCK_TAKE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_LAST_STOCK_TAKE)
            Me.columnQTY_ON_ORDER = New Global.System.Data.DataColumn("QTY_ON_ORDER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_ON_ORDER)
            Me.columnQTY_REORDER = New Global.System.Data.DataColumn("QTY_REORDER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_REORDER)
            Me.columnQTY_REORDER_LEVEL = New Global.System.Data.DataColumn("QTY_REORDER_LEVEL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_REORDER_LEVEL)
            Me.columnQTY_SOLD_BF = New Global.System.Data.DataColumn("QTY_SOLD_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_BF)
            Me.columnQTY_SOLD_FUTURE = New Global.System.Data.DataColumn("QTY_SOLD_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_FUTURE)
            Me.columnQTY_SOLD_MTH1 = New Global.System.Data.DataColumn("QTY_SOLD_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH1)
            Me.columnQTY_SOLD_MTH10 = New Global.System.Data.DataColumn("QTY_SOLD_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH10)
            Me.columnQTY_SOLD_MTH11 = New Global.System.Data.DataColumn("QTY_SOLD_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH11)
            Me.columnQTY_SOLD_MTH12 = New Global.System.Data.DataColumn("QTY_SOLD_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH12)
            Me.columnQTY_SOLD_MTH2 = New Global.System.Data.DataColumn("QTY_SOLD_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH2)
            Me.columnQTY_SOLD_MTH3 = New Global.System.Data.DataColumn("QTY_SOLD_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH3)
            Me.columnQTY_SOLD_MTH4 = New Global.System.Data.DataColumn("QTY_SOLD_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH4)
            Me.columnQTY_SOLD_MTH5 = New Global.System.Data.DataColumn("QTY_SOLD_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH5)
            Me.columnQTY_SOLD_MTH6 = New Global.System.Data.DataColumn("QTY_SOLD_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH6)
            Me.columnQTY_SOLD_MTH7 = New Global.System.Data.DataColumn("QTY_SOLD_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH7)
            Me.columnQTY_SOLD_MTH8 = New Global.System.Data.DataColumn("QTY_SOLD_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH8)
            Me.columnQTY_SOLD_MTH9 = New Global.System.Data.DataColumn("QTY_SOLD_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_SOLD_MTH9)
            Me.columnRECORD_CREATE_DATE = New Global.System.Data.DataColumn("RECORD_CREATE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_CREATE_DATE)
            Me.columnRECORD_DELETED = New Global.System.Data.DataColumn("RECORD_DELETED", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_DELETED)
            Me.columnRECORD_MODIFY_DATE = New Global.System.Data.DataColumn("RECORD_MODIFY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_MODIFY_DATE)
            Me.columnSALES_BF = New Global.System.Data.DataColumn("SALES_BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_BF)
            Me.columnSALES_FUTURE = New Global.System.Data.DataColumn("SALES_FUTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_FUTURE)
            Me.columnSALES_MTH1 = New Global.System.Data.DataColumn("SALES_MTH1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH1)
            Me.columnSALES_MTH10 = New Global.System.Data.DataColumn("SALES_MTH10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH10)
            Me.columnSALES_MTH11 = New Global.System.Data.DataColumn("SALES_MTH11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH11)
            Me.columnSALES_MTH12 = New Global.System.Data.DataColumn("SALES_MTH12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH12)
            Me.columnSALES_MTH2 = New Global.System.Data.DataColumn("SALES_MTH2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH2)
            Me.columnSALES_MTH3 = New Global.System.Data.DataColumn("SALES_MTH3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH3)
            Me.columnSALES_MTH4 = New Global.System.Data.DataColumn("SALES_MTH4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH4)
            Me.columnSALES_MTH5 = New Global.System.Data.DataColumn("SALES_MTH5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH5)
            Me.columnSALES_MTH6 = New Global.System.Data.DataColumn("SALES_MTH6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH6)
            Me.columnSALES_MTH7 = New Global.System.Data.DataColumn("SALES_MTH7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH7)
            Me.columnSALES_MTH8 = New Global.System.Data.DataColumn("SALES_MTH8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH8)
            Me.columnSALES_MTH9 = New Global.System.Data.DataColumn("SALES_MTH9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_MTH9)
            Me.columnSALES_PRICE = New Global.System.Data.DataColumn("SALES_PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_PRICE)
            Me.columnSTOCK_CAT = New Global.System.Data.DataColumn("STOCK_CAT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_CAT)
            Me.columnSTOCK_CODE = New Global.System.Data.DataColumn("STOCK_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_CODE)
            Me.columnSTOCK_TAKE_DATE = New Global.System.Data.DataColumn("STOCK_TAKE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_TAKE_DATE)
            Me.columnSUPPLIER_PART_NUMBER = New Global.System.Data.DataColumn("SUPPLIER_PART_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPPLIER_PART_NUMBER)
            Me.columnTAX_CODE = New Global.System.Data.DataColumn("TAX_CODE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE)
            Me.columnUNIT_OF_SALE = New Global.System.Data.DataColumn("UNIT_OF_SALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_OF_SALE)
            Me.columnUNIT_WEIGHT = New Global.System.Data.DataColumn("UNIT_WEIGHT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_WEIGHT)
            Me.columnWEB_DESCRIPTION = New Global.System.Data.DataColumn("WEB_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_DESCRIPTION)
            Me.columnWEB_IMAGE = New Global.System.Data.DataColumn("WEB_IMAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_IMAGE)
            Me.columnWEB_LONGDESCRIPTION = New Global.System.Data.DataColumn("WEB_LONGDESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_LONGDESCRIPTION)
            Me.columnWEB_PUBLISH = New Global.System.Data.DataColumn("WEB_PUBLISH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_PUBLISH)
            Me.columnWEB_SPECIAL_OFFER = New Global.System.Data.DataColumn("WEB_SPECIAL_OFFER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_SPECIAL_OFFER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSTOCK_CODE}, true))
            Me.columnASSEMBLY_LEVEL.Caption = "Assembly Level: the number of levels of components and sub-assemblies below the produ"& _ 
                "ct assembly"
            Me.columnAVERAGE_COST_PRICE.Caption = "Average Cost Price"
            Me.columnBUDGET_QTY_SOLD_BF.Caption = "Brought Forward Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_FUTURE.Caption = "Future Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH1.Caption = "Month 1 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH10.Caption = "Month 10 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH11.Caption = "Month 11 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH12.Caption = "Month 12 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH2.Caption = "Month 2 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH3.Caption = "Month 3 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH4.Caption = "Month 4 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH5.Caption = "Month 5 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH6.Caption = "Month 6 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH7.Caption = "Month 7 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH8.Caption = "Month 8 Budget Quantity Sold"
            Me.columnBUDGET_QTY_SOLD_MTH9.Caption = "Month 9 Budget Quantity Sold"
            Me.columnBUDGET_SALES_BF.Caption = "Brought Forward Budget Sales"
            Me.columnBUDGET_SALES_FUTURE.Caption = "Future Budget Sales"
            Me.columnBUDGET_SALES_MTH1.Caption = "Month 1 Budget Sales"
            Me.columnBUDGET_SALES_MTH10.Caption = "Month 10 Budget Sales"
            Me.columnBUDGET_SALES_MTH11.Caption = "Month 11 Budget Sales"
            Me.columnBUDGET_SALES_MTH12.Caption = "Month 12 Budget Sales"
            Me.columnBUDGET_SALES_MTH2.Caption = "Month 2 Budget Sales"
            Me.columnBUDGET_SALES_MTH3.Caption = "Month 3 Budget Sales"
            Me.columnBUDGET_SALES_MTH4.Caption = "Month 4 Budget Sales"
            Me.columnBUDGET_SALES_MTH5.Caption = "Month 5 Budget Sales"
            Me.columnBUDGET_SALES_MTH6.Caption = "Month 6 Budget Sales"
            Me.columnBUDGET_SALES_MTH7.Caption = "Month 7 Budget Sales"
            Me.columnBUDGET_SALES_MTH8.Caption = "Month 8 Budget Sales"
            Me.columnBUDGET_SALES_MTH9.Caption = "Month 9 Budget Sales"
            Me.columnCOMMODITY_CODE.Caption = "Commodity Code"
            Me.columnCOMMODITY_CODE.MaxLength = 30
            Me.columnCOMPONENT_CODE_1.Caption = "Component Stock Code 1"
            Me.columnCOMPONENT_CODE_1.MaxLength = 30
            Me.columnCOMPONENT_CODE_2.Caption = "Component Stock Code 2"
            Me.columnCOMPONENT_CODE_2.MaxLength = 30
            Me.columnCOMPONENT_CODE_3.Caption = "Component Stock Code 3"
            Me.columnCOMPONENT_CODE_3.MaxLength = 30
            Me.columnCOMPONENT_CODE_4.Caption = "Component Stock Code 4"
            Me.columnCOMPONENT_CODE_4.MaxLength = 30
            Me.columnCOMPONENT_CODE_5.Caption = "Component Stock Code 5"
            Me.columnCOMPONENT_CODE_5.MaxLength = 30
            Me.columnCOMPONENT_CODE_6.Caption = "Component Stock Code 6"
            Me.columnCOMPONENT_CODE_6.MaxLength = 30
            Me.columnCOMPONENT_CODE_7.Caption = "Component Stock Code 7"
            Me.columnCOMPONENT_CODE_7.MaxLength = 30
            Me.columnCOMPONENT_CODE_8.Caption = "Component Stock Code 8"
            Me.columnCOMPONENT_CODE_8.MaxLength = 30
            Me.columnCOMPONENT_CODE_9.Caption = "Component Stock Code 9"
            Me.columnCOMPONENT_CODE_9.MaxLength = 30
            Me.columnCOMPONENT_CODE_10.Caption = "Component Stock Code 10"
            Me.columnCOMPONENT_CODE_10.MaxLength = 30
            Me.columnCOMPONENT_CODE_11.Caption = "Component Stock Code 11"
            Me.columnCOMPONENT_CODE_11.MaxLength = 30
            Me.columnCOMPONENT_CODE_12.Caption = "Component Stock Code 12"
            Me.columnCOMPONENT_CODE_12.MaxLength = 30
            Me.columnCOMPONENT_CODE_13.Caption = "Component Stock Code 13"
            Me.columnCOMPONENT_CODE_13.MaxLength = 30
            Me.columnCOMPONENT_CODE_14.Caption = "Component Stock Code 14"
            Me.columnCOMPONENT_CODE_14.MaxLength = 30
            Me.columnCOMPONENT_CODE_15.Caption = "Component Stock Code 15"
            Me.columnCOMPONENT_CODE_15.MaxLength = 30
            Me.columnCOMPONENT_CODE_16.Caption = "Component Stock Code 16"
            Me.columnCOMPONENT_CODE_16.MaxLength = 30
            Me.columnCOMPONENT_CODE_17.Caption = "Component Stock Code 17"
            Me.columnCOMPONENT_CODE_17.MaxLength = 30
            Me.columnCOMPONENT_CODE_18.Caption = "Component Stock Code 18"
            Me.columnCOMPONENT_CODE_18.MaxLength = 30
            Me.columnCOMPONENT_CODE_19.Caption = "Component Stock Code 19"
            Me.columnCOMPONENT_CODE_19.MaxLength = 30
            Me.columnCOMPONENT_CODE_20.Caption = "Component Stock Code 20"
            Me.columnCOMPONENT_CODE_20.MaxLength = 30
            Me.columnCOMPONENT_CODE_21.Caption = "Component Stock Code 21"
            Me.columnCOMPONENT_CODE_21.MaxLength = 30
            Me.columnCOMPONENT_CODE_22.Caption = "Component Stock Code 22"
            Me.columnCOMPONENT_CODE_22.MaxLength = 30
            Me.columnCOMPONENT_CODE_23.Caption = "Component Stock Code 23"
            Me.columnCOMPONENT_CODE_23.MaxLength = 30
            Me.columnCOMPONENT_CODE_24.Caption = "Component Stock Code 24"
            Me.columnCOMPONENT_CODE_24.MaxLength = 30
            Me.columnCOMPONENT_CODE_25.Caption = "Component Stock Code 25"
            Me.columnCOMPONENT_CODE_25.MaxLength = 30
            Me.columnCOMPONENT_CODE_26.Caption = "Component Stock Code 26"
            Me.columnCOMPONENT_CODE_26.MaxLength = 30
            Me.columnCOMPONENT_CODE_27.Caption = "Component Stock Code 27"
            Me.columnCOMPONENT_CODE_27.MaxLength = 30
            Me.columnCOMPONENT_CODE_28.Caption = "Component Stock Code 28"
            Me.columnCOMPONENT_CODE_28.MaxLength = 30
            Me.columnCOMPONENT_CODE_29.Caption = "Component Stock Code 29"
            Me.columnCOMPONENT_CODE_29.MaxLength = 30
            Me.columnCOMPONENT_CODE_30.Caption = "Component Stock Code 30"
            Me.columnCOMPONENT_CODE_30.MaxLength = 30
            Me.columnCOMPONENT_CODE_31.Caption = "Component Stock Code 31"
            Me.columnCOMPONENT_CODE_31.MaxLength = 30
            Me.columnCOMPONENT_CODE_32.Caption = "Component Stock Code 32"
            Me.columnCOMPONENT_CODE_32.MaxLength = 30
            Me.columnCOMPONENT_CODE_33.Caption = "Component Stock Code 33"
            Me.columnCOMPONENT_CODE_33.MaxLength = 30
            Me.columnCOMPONENT_CODE_34.Caption = "Component Stock Code 34"
            Me.columnCOMPONENT_CODE_34.MaxLength = 30
            Me.columnCOMPONENT_CODE_35.Caption = "Component Stock Code 35"
            Me.columnCOMPONENT_CODE_35.MaxLength = 30
            Me.columnCOMPONENT_CODE_36.Caption = "Component Stock Code 36"
            Me.columnCOMPONENT_CODE_36.MaxLength = 30
            Me.columnCOMPONENT_CODE_37.Caption = "Component Stock Code 37"
            Me.columnCOMPONENT_CODE_37.MaxLength = 30
            Me.columnCOMPONENT_CODE_38.Caption = "Component Stock Code 38"
            Me.columnCOMPONENT_CODE_38.MaxLength = 30
            Me.columnCOMPONENT_CODE_39.Caption = "Component Stock Code 39"
            Me.columnCOMPONENT_CODE_39.MaxLength = 30
            Me.columnCOMPONENT_CODE_40.Caption = "Component Stock Code 40"
            Me.columnCOMPONENT_CODE_40.MaxLength = 30
            Me.columnCOMPONENT_CODE_41.Caption = "Component Stock Code 41"
            Me.columnCOMPONENT_CODE_41.MaxLength = 30
            Me.columnCOMPONENT_CODE_42.Caption = "Component Stock Code 42"
            Me.columnCOMPONENT_CODE_42.MaxLength = 30
            Me.columnCOMPONENT_CODE_43.Caption = "Component Stock Code 43"
            Me.columnCOMPONENT_CODE_43.MaxLength = 30
            Me.columnCOMPONENT_CODE_44.Caption = "Component Stock Code 44"
            Me.columnCOMPONENT_CODE_44.MaxLength = 30
            Me.columnCOMPONENT_CODE_45.Caption = "Component Stock Code 45"
            Me.columnCOMPONENT_CODE_45.MaxLength = 30
            Me.columnCOMPONENT_CODE_46.Caption = "Component Stock Code 46"
            Me.columnCOMPONENT_CODE_46.MaxLength = 30
            Me.columnCOMPONENT_CODE_47.Caption = "Component Stock Code 47"
            Me.columnCOMPONENT_CODE_47.MaxLength = 30
            Me.columnCOMPONENT_CODE_48.Caption = "Component Stock Code 48"
            Me.columnCOMPONENT_CODE_48.MaxLength = 30
            Me.columnCOMPONENT_CODE_49.Caption = "Component Stock Code 49"
            Me.columnCOMPONENT_CODE_49.MaxLength = 30
            Me.columnCOMPONENT_CODE_50.Caption = "Component Stock Code 50"
            Me.columnCOMPONENT_CODE_50.MaxLength = 30
            Me.columnCOMPONENT_QTY_1.Caption = "Component 1 Quantity"
            Me.columnCOMPONENT_QTY_2.Caption = "Component 2 Quantity"
            Me.columnCOMPONENT_QTY_3.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"3 Quantity"
            Me.columnCOMPONENT_QTY_4.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"4 Quantity"
            Me.columnCOMPONENT_QTY_5.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"5 Quantity"
            Me.columnCOMPONENT_QTY_6.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"6 Quantity"
            Me.columnCOMPONENT_QTY_7.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"7 Quantity"
            Me.columnCOMPONENT_QTY_8.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"8 Quantity"
            Me.columnCOMPONENT_QTY_9.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"9 Quantity"
            Me.columnCOMPONENT_QTY_10.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"10 Quantity"
            Me.columnCOMPONENT_QTY_11.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"11 Quantity"
            Me.columnCOMPONENT_QTY_12.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"12 Quantity"
            Me.columnCOMPONENT_QTY_13.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"13 Quantity"
            Me.columnCOMPONENT_QTY_14.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"14 Quantity"
            Me.columnCOMPONENT_QTY_15.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"15 Quantity"
            Me.columnCOMPONENT_QTY_16.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"16 Quantity"
            Me.columnCOMPONENT_QTY_17.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"17 Quantity"
            Me.columnCOMPONENT_QTY_18.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"18 Quantity"
            Me.columnCOMPONENT_QTY_19.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"19 Quantity"
            Me.columnCOMPONENT_QTY_20.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"20 Quantity"
            Me.columnCOMPONENT_QTY_21.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"21 Quantity"
            Me.columnCOMPONENT_QTY_22.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"22 Quantity"
            Me.columnCOMPONENT_QTY_23.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"23 Quantity"
            Me.columnCOMPONENT_QTY_24.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"24 Quantity"
            Me.columnCOMPONENT_QTY_25.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"25 Quantity"
            Me.columnCOMPONENT_QTY_26.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"26 Quantity"
            Me.columnCOMPONENT_QTY_27.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"27 Quantity"
            Me.columnCOMPONENT_QTY_28.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"28 Quantity"
            Me.columnCOMPONENT_QTY_29.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"29 Quantity"
            Me.columnCOMPONENT_QTY_30.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"30 Quantity"
            Me.columnCOMPONENT_QTY_31.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"31 Quantity"
            Me.columnCOMPONENT_QTY_32.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"32 Quantity"
            Me.columnCOMPONENT_QTY_33.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"33 Quantity"
            Me.columnCOMPONENT_QTY_34.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"34 Quantity"
            Me.columnCOMPONENT_QTY_35.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"35 Quantity"
            Me.columnCOMPONENT_QTY_36.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"36 Quantity"
            Me.columnCOMPONENT_QTY_37.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"37 Quantity"
            Me.columnCOMPONENT_QTY_38.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"38 Quantity"
            Me.columnCOMPONENT_QTY_39.Caption = "Component 39 Quantity"
            Me.columnCOMPONENT_QTY_40.Caption = "Component 40 Quantity"
            Me.columnCOMPONENT_QTY_41.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"41 Quantity"
            Me.columnCOMPONENT_QTY_42.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"42 Quantity"
            Me.columnCOMPONENT_QTY_43.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"43 Quantity"
            Me.columnCOMPONENT_QTY_44.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"44 Quantity"
            Me.columnCOMPONENT_QTY_45.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"45 Quantity"
            Me.columnCOMPONENT_QTY_46.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"46 Quantity"
            Me.columnCOMPONENT_QTY_47.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"47 Quantity"
            Me.columnCOMPONENT_QTY_48.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"48 Quantity"
            Me.columnCOMPONENT_QTY_49.Caption = "Component 49 Quantity"
            Me.columnCOMPONENT_QTY_50.Caption = "Component"&Global.Microsoft.VisualBasic.ChrW(160)&"50 Quantity"
            Me.columnCOST_BF.Caption = "Brought Forward Costs"
            Me.columnCOST_FUTURE.Caption = "Future Costs"
            Me.columnCOST_MTH1.Caption = "Month 1 Costs"
            Me.columnCOST_MTH10.Caption = "Month 10 Costs"
            Me.columnCOST_MTH11.Caption = "Month 11 Costs"
            Me.columnCOST_MTH12.Caption = "Month 12 Costs"
            Me.columnCOST_MTH2.Caption = "Month 2 Costs"
            Me.columnCOST_MTH3.Caption = "Month 3 Costs"
            Me.columnCOST_MTH4.Caption = "Month 4 Costs"
            Me.columnCOST_MTH5.Caption = "Month 5 Costs"
            Me.columnCOST_MTH6.Caption = "Month 6 Costs"
            Me.columnCOST_MTH7.Caption = "Month 7 Costs"
            Me.columnCOST_MTH8.Caption = "Month 8 Costs"
            Me.columnCOST_MTH9.Caption = "Month 9 Costs"
            Me.columnCUSTOM_1.Caption = "Custom Field 1"
            Me.columnCUSTOM_1.MaxLength = 60
            Me.columnCUSTOM_2.Caption = "Custom Field 2"
            Me.columnCUSTOM_2.MaxLength = 60
            Me.columnCUSTOM_3.Caption = "Custom Field 3"
            Me.columnCUSTOM_3.MaxLength = 60
            Me.columnDELETED_FLAG.Caption = "Reserved for Future Use"
            Me.columnDEPT_NUMBER.Caption = "Department Number"
            Me.columnDESCRIPTION.Caption = "Description"
            Me.columnDESCRIPTION.MaxLength = 60
            Me.columnDISC_A_LEVEL_10_QTY.Caption = "Discount Table A, Break Level 10, Quantity"
            Me.columnDISC_A_LEVEL_10_RATE.Caption = "Discount Table A, Break Level 10, Rate"
            Me.columnDISC_A_LEVEL_1_QTY.Caption = "Discount Table A, Break Level 1, Quantity"
            Me.columnDISC_A_LEVEL_1_RATE.Caption = "Discount Table A, Break Level 1, Rate"
            Me.columnDISC_A_LEVEL_2_QTY.Caption = "Discount Table A, Break Level 2, Quantity"
            Me.columnDISC_A_LEVEL_2_RATE.Caption = "Discount Table A, Break Level 2, Rate"
            Me.columnDISC_A_LEVEL_3_QTY.Caption = "Discount Table A, Break Level 3, Quantity"
            Me.columnDISC_A_LEVEL_3_RATE.Caption = "Discount Table A, Break Level 3, Rate"
            Me.columnDISC_A_LEVEL_4_QTY.Caption = "Discount Table A, Break Level 4, Quantity"
            Me.columnDISC_A_LEVEL_4_RATE.Caption = "Discount Table A, Break Level 4, Rate"
            Me.columnDISC_A_LEVEL_5_QTY.Caption = "Discount Table A, Break Level 5, Quantity"
            Me.columnDISC_A_LEVEL_5_RATE.Caption = "Discount Table A, Break Level 5, Rate"
            Me.columnDISC_A_LEVEL_6_QTY.Caption = "Discount Table A, Break Level 6, Quantity"
            Me.columnDISC_A_LEVEL_6_RATE.Caption = "Discount Table A, Break Level 6, Rate"
            Me.columnDISC_A_LEVEL_7_QTY.Caption = "Discount Table A, Break Level 7, Quantity"
            Me.columnDISC_A_LEVEL_7_RATE.Caption = "Discount Table A, Break Level 7, Rate"
            Me.columnDISC_A_LEVEL_8_QTY.Caption = "Discount Table A, Break Level 8, Quantity"
            Me.columnDISC_A_LEVEL_8_RATE.Caption = "Discount Table A, Break Level 8, Rate"
            Me.columnDISC_A_LEVEL_9_QTY.Caption = "Discount Table A, Break Level 9, Quantity"
            Me.columnDISC_A_LEVEL_9_RATE.Caption = "Discount Table A, Break Level 9, Rate"
            Me.columnDISC_B_LEVEL_10_QTY.Caption = "Discount Table B, Break Level 10, Quantity"
            Me.columnDISC_B_LEVEL_10_RATE.Caption = "Discount Table B, Break Level 10, Rate"
            Me.columnDISC_B_LEVEL_1_QTY.Caption = "Discount Table B, Break Level 1, Quantity"
            Me.columnDISC_B_LEVEL_1_RATE.Caption = "Discount Table B, Break Level 1, Rate"
            Me.columnDISC_B_LEVEL_2_QTY.Caption = "Discount Table B, Break Level 2, Quantity"
            Me.columnDISC_B_LEVEL_2_RATE.Caption = "Discount Table B, Break Level 2, Rate"
            Me.columnDISC_B_LEVEL_3_QTY.Caption = "Discount Table B, Break Level 3, Quantity"
            Me.columnDISC_B_LEVEL_3_RATE.Caption = "Discount Table B, Break Level 3, Rate"
            Me.columnDISC_B_LEVEL_4_QTY.Caption = "Discount Table B, Break Level 4, Quantity"
            Me.columnDISC_B_LEVEL_4_RATE.Caption = "Discount Table B, Break Level 4, Rate"
            Me.columnDISC_B_LEVEL_5_QTY.Caption = "Discount Table B, Break Level 5, Quantity"
            Me.columnDISC_B_LEVEL_5_RATE.Caption = "Discount Table B, Break Level 5, Rate"
            Me.columnDISC_B_LEVEL_6_QTY.Caption = "Discount Table B, Break Level 6, Quantity"
            Me.columnDISC_B_LEVEL_6_RATE.Caption = "Discount Table B, Break Level 6, Rate"
            Me.columnDISC_B_LEVEL_7_QTY.Caption = "Discount Table B, Break Level 7, Quantity"
            Me.columnDISC_B_LEVEL_7_RATE.Caption = "Discount Table B, Break Level 7, Rate"
            Me.columnDISC_B_LEVEL_8_QTY.Caption = "Discount Table B, Break Level 8, Quantity"
            Me.columnDISC_B_LEVEL_8_RATE.Caption = "Discount Table B, Break Level 8, Rate"
            Me.columnDISC_B_LEVEL_9_QTY.Caption = "Discount Table B, Break Level 9, Quantity"
            Me.columnDISC_B_LEVEL_9_RATE.Caption = "Discount Table B, Break Level 9, Rate"
            Me.columnDISC_C_LEVEL_10_QTY.Caption = "Discount Table C, Break Level 10, Quantity"
            Me.columnDISC_C_LEVEL_10_RATE.Caption = "Discount Table C, Break Level 10, Rate"
            Me.columnDISC_C_LEVEL_1_QTY.Caption = "Discount Table C, Break Level 1, Quantity"
            Me.columnDISC_C_LEVEL_1_RATE.Caption = "Discount Table C, Break Level 1, Rate"
            Me.columnDISC_C_LEVEL_2_QTY.Caption = "Discount Table C, Break Level 2, Quantity"
            Me.columnDISC_C_LEVEL_2_RATE.Caption = "Discount Table C, Break Level 2, Rate"
            Me.columnDISC_C_LEVEL_3_QTY.Caption = "Discount Table C, Break Level 3, Quantity"
            Me.columnDISC_C_LEVEL_3_RATE.Caption = "Discount Table C, Break Level 3, Rate"
            Me.columnDISC_C_LEVEL_4_QTY.Caption = "Discount Table C, Break Level 4, Quantity"
            Me.columnDISC_C_LEVEL_4_RATE.Caption = "Discount Table C, Break Level 4, Rate"
            Me.columnDISC_C_LEVEL_5_QTY.Caption = "Discount Table C, Break Level 5, Quantity"
            Me.columnDISC_C_LEVEL_5_RATE.Caption = "Discount Table C, Break Level 5, Rate"
            Me.columnDISC_C_LEVEL_6_QTY.Caption = "Discount Table C, Break Level 6, Quantity"
            Me.columnDISC_C_LEVEL_6_RATE.Caption = "Discount Table C, Break Level 6, Rate"
            Me.columnDISC_C_LEVEL_7_QTY.Caption = "Discount Table C, Break Level 7, Quantity"
            Me.columnDISC_C_LEVEL_7_RATE.Caption = "Discount Table C, Break Level 7, Rate"
            Me.columnDISC_C_LEVEL_8_QTY.Caption = "Discount Table C, Break Level 8, Quantity"
            Me.columnDISC_C_LEVEL_8_RATE.Caption = "Discount Table C, Break Level 8, Rate"
            Me.columnDISC_C_LEVEL_9_QTY.Caption = "Discount Table C, Break Level 9, Quantity"
            Me.columnDISC_C_LEVEL_9_RATE.Caption = "Discount Table C, Break Level 9, Rate"
            Me.columnDISC_D_LEVEL_10_QTY.Caption = "Discount Table D, Break Level 10, Quantity"
            Me.columnDISC_D_LEVEL_10_RATE.Caption = "Discount Table D, Break Level 10, Rate"
            Me.columnDISC_D_LEVEL_1_QTY.Caption = "Discount Table D, Break Level 1, Quantity"
            Me.columnDISC_D_LEVEL_1_RATE.Caption = "Discount Table D, Break Level 1, Rate"
            Me.columnDISC_D_LEVEL_2_QTY.Caption = "Discount Table D, Break Level 2, Quantity"
            Me.columnDISC_D_LEVEL_2_RATE.Caption = "Discount Table D, Break Level 2, Rate"
            Me.columnDISC_D_LEVEL_3_QTY.Caption = "Discount Table D, Break Level 3, Quantity"
            Me.columnDISC_D_LEVEL_3_RATE.Caption = "Discount Table D, Break Level 3, Rate"
            Me.columnDISC_D_LEVEL_4_QTY.Caption = "Discount Table D, Break Level 4, Quantity"
            Me.columnDISC_D_LEVEL_4_RATE.Caption = "Discount Table D, Break Level 4, Rate"
            Me.columnDISC_D_LEVEL_5_QTY.Caption = "Discount Table D, Break Level 5, Quantity"
            Me.columnDISC_D_LEVEL_5_RATE.Caption = "Discount Table D, Break Level 5, Rate"
            Me.columnDISC_D_LEVEL_6_QTY.Caption = "Discount Table D, Break Level 6, Quantity"
            Me.columnDISC_D_LEVEL_6_RATE.Caption = "Discount Table D, Break Level 6, Rate"
            Me.columnDISC_D_LEVEL_7_QTY.Caption = "Discount Table D, Break Level 7, Quantity"
            Me.columnDISC_D_LEVEL_7_RATE.Caption = "Discount Table D, Break Level 7, Rate"
            Me.columnDISC_D_LEVEL_8_QTY.Caption = "Discount Table D, Break Level 8, Quantity"
            Me.columnDISC_D_LEVEL_8_RATE.Caption = "Discount Table D, Break Level 8, Rate"
            Me.columnDISC_D_LEVEL_9_QTY.Caption = "Discount Table D, Break Level 9, Quantity"
            Me.columnDISC_D_LEVEL_9_RATE.Caption = "Discount Table D, Break Level 9, Rate"
            Me.columnDISC_E_LEVEL_10_QTY.Caption = "Discount Table E, Break Level 10, Quantity"
            Me.columnDISC_E_LEVEL_10_RATE.Caption = "Discount Table E, Break Level 10, Rate"
            Me.columnDISC_E_LEVEL_1_QTY.Caption = "Discount Table E, Break Level 1, Quantity"
            Me.columnDISC_E_LEVEL_1_RATE.Caption = "Discount Table E, Break Level 1, Rate"
            Me.columnDISC_E_LEVEL_2_QTY.Caption = "Discount Table E, Break Level 2, Quantity"
            Me.columnDISC_E_LEVEL_2_RATE.Caption = "Discount Table E, Break Level 2, Rate"
            Me.columnDISC_E_LEVEL_3_QTY.Caption = "Discount Table E, Break Level 3, Quantity"
            Me.columnDISC_E_LEVEL_3_RATE.Caption = "Discount Table E, Break Level 3, Rate"
            Me.columnDISC_E_LEVEL_4_QTY.Caption = "Discount Table E, Break Level 4, Quantity"
            Me.columnDISC_E_LEVEL_4_RATE.Caption = "Discount Table E, Break Level 4, Rate"
            Me.columnDISC_E_LEVEL_5_QTY.Caption = "Discount Table E, Break Level 5, Quantity"
            Me.columnDISC_E_LEVEL_5_RATE.Caption = "Discount Table E, Break Level 5, Rate"
            Me.columnDISC_E_LEVEL_6_QTY.Caption = "Discount Table E, Break Level 6, Quantity"
            Me.columnDISC_E_LEVEL_6_RATE.Caption = "Discount Table E, Break Level 6, Rate"
            Me.columnDISC_E_LEVEL_7_QTY.Caption = "Discount Table E, Break Level 7, Quantity"
            Me.columnDISC_E_LEVEL_7_RATE.Caption = "Discount Table E, Break Level 7, Rate"
            Me.columnDISC_E_LEVEL_8_QTY.Caption = "Discount Table E, Break Level 8, Quantity"
            Me.columnDISC_E_LEVEL_8_RATE.Caption = "Discount Table E, Break Level 8, Rate"
            Me.columnDISC_E_LEVEL_9_QTY.Caption = "Discount Table E, Break Level 9, Quantity"
            Me.columnDISC_E_LEVEL_9_RATE.Caption = "Discount Table E, Break Level 9, Rate"
            Me.columnEXTERNAL_USAGE.Caption = "Number of External Usages"
            Me.columnFIRST_TRAN.Caption = "Record Number of First Transaction"
            Me.columnIGNORE_STK_LVL_FLAG.Caption = "Ignore Stock Levels Flag"
            Me.columnINTRASTAT_COMMODITY_CODE.Caption = "Intrastat Commodity Code"
            Me.columnINTRASTAT_COMMODITY_CODE.MaxLength = 8
            Me.columnITEM_TYPE.Caption = "Item Type"
            Me.columnLAST_COST_DISCOUNT.Caption = "Last Cost Discounted"
            Me.columnLAST_ORDER_QUANTITY.Caption = "Last Order Quantity"
            Me.columnLAST_PURCHASE_DATE.Caption = "Last Purchase Date"
            Me.columnLAST_PURCHASE_PRICE.Caption = "Last Purchase Price"
            Me.columnLAST_SALE_DATE.Caption = "Last Sales Date"
            Me.columnLAST_TRAN.Caption = "Record Number of Last Transaction"
            Me.columnLAST_UPDATED.Caption = "Last"&Global.Microsoft.VisualBasic.ChrW(160)&"Updated Date"
            Me.columnLINK_LEVEL.Caption = "Link Level: the number of BOM assemblies or sub-assemblies this stock record is part"& _ 
                " of"
            Me.columnLOCATION.Caption = "Location"
            Me.columnLOCATION.MaxLength = 16
            Me.columnNO_OF_TRAN.Caption = "Number of Transactions"
            Me.columnNOMINAL_CODE.Caption = "Nominal Code"
            Me.columnNOMINAL_CODE.MaxLength = 8
            Me.columnPRIOR_YR_COST_BF.Caption = "Prior Year Brought Forward Costs"
            Me.columnPRIOR_YR_COST_FUTURE.Caption = "Prior Year Future Costs"
            Me.columnPRIOR_YR_COST_MTH1.Caption = "Prior Year Month 1 Costs"
            Me.columnPRIOR_YR_COST_MTH10.Caption = "Prior Year Month 10 Costs"
            Me.columnPRIOR_YR_COST_MTH11.Caption = "Prior Year Month 11 Costs"
            Me.columnPRIOR_YR_COST_MTH12.Caption = "Prior Year Month 12 Costs"
            Me.columnPRIOR_YR_COST_MTH2.Caption = "Prior Year Month 2 Costs"
            Me.columnPRIOR_YR_COST_MTH3.Caption = "Prior Year Month 3 Costs"
            Me.columnPRIOR_YR_COST_MTH4.Caption = "Prior Year Month 4 Costs"
            Me.columnPRIOR_YR_COST_MTH5.Caption = "Prior Year Month 5 Costs"
            Me.columnPRIOR_YR_COST_MTH6.Caption = "Prior Year Month 6 Costs"
            Me.columnPRIOR_YR_COST_MTH7.Caption = "Prior Year Month 7 Costs"
            Me.columnPRIOR_YR_COST_MTH8.Caption = "Prior Year Month 8 Costs"
            Me.columnPRIOR_YR_COST_MTH9.Caption = "Prior Year Month 9 Costs"
            Me.columnPRIOR_YR_QTY_SOLD_BF.Caption = "Prior Year Brought Forward Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_FUTURE.Caption = "Prior Year Future Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH1.Caption = "Prior Year Month 1 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH10.Caption = "Prior Year Month 10 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH11.Caption = "Prior Year Month 11 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH12.Caption = "Prior Year Month 12 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH2.Caption = "Prior Year Month 2 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH3.Caption = "Prior Year Month 3 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH4.Caption = "Prior Year Month 4 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH5.Caption = "Prior Year Month 5 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH6.Caption = "Prior Year Month 6 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH7.Caption = "Prior Year Month 7 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH8.Caption = "Prior Year Month 8 Quantity Sold"
            Me.columnPRIOR_YR_QTY_SOLD_MTH9.Caption = "Prior Year Month 9 Quantity Sold"
            Me.columnPRIOR_YR_SALES_BF.Caption = "Prior Year Brought Forward Sales"
            Me.columnPRIOR_YR_SALES_FUTURE.Caption = "Prior Year Future Sales"
            Me.columnPRIOR_YR_SALES_MTH1.Caption = "Prior Year Month 1 Sales"
            Me.columnPRIOR_YR_SALES_MTH10.Caption = "Prior Year Month 10 Sales"
            Me.columnPRIOR_YR_SALES_MTH11.Caption = "Prior Year Month 11 Sales"
            Me.columnPRIOR_YR_SALES_MTH12.Caption = "Prior Year Month 12 Sales"
            Me.columnPRIOR_YR_SALES_MTH2.Caption = "Prior Year Month 2 Sales"
            Me.columnPRIOR_YR_SALES_MTH3.Caption = "Prior Year Month 3 Sales"
            Me.columnPRIOR_YR_SALES_MTH4.Caption = "Prior Year Month 4 Sales"
            Me.columnPRIOR_YR_SALES_MTH5.Caption = "Prior Year Month 5 Sales"
            Me.columnPRIOR_YR_SALES_MTH6.Caption = "Prior Year Month 6 Sales"
            Me.columnPRIOR_YR_SALES_MTH7.Caption = "Prior Year Month 7 Sales"
            Me.columnPRIOR_YR_SALES_MTH8.Caption = "Prior Year Month 8 Sales"
            Me.columnPRIOR_YR_SALES_MTH9.Caption = "Prior Year Month 9 Sales"
            Me.columnPURCHASE_NOMINAL_CODE.Caption = "Purchase Nominal Code"
            Me.columnPURCHASE_NOMINAL_CODE.MaxLength = 8
            Me.columnPURCHASE_REF.Caption = "Supplier's Account Reference"
            Me.columnPURCHASE_REF.MaxLength = 8
            Me.columnQTY_ALLOCATED.Caption = "Quantity Allocated"
            Me.columnQTY_IN_STOCK.Caption = "Quantity In Stock"
            Me.columnQTY_LAST_ORDER.Caption = "Last Order Quantity"
            Me.columnQTY_LAST_STOCK_TAKE.Caption = "Last Stock Take Quantity"
            Me.columnQTY_ON_ORDER.Caption = "Quantity On Order"
            Me.columnQTY_REORDER.Caption = "Reorder Quantity"
            Me.columnQTY_REORDER_LEVEL.Caption = "Reorder Level"
            Me.columnQTY_SOLD_BF.Caption = "Brought Forward Quantity Sold"
            Me.columnQTY_SOLD_FUTURE.Caption = "Future Quantity Sold"
            Me.columnQTY_SOLD_MTH1.Caption = "Month 1 Quantity Sold"
            Me.columnQTY_SOLD_MTH10.Caption = "Month 10 Quantity Sold"
            Me.columnQTY_SOLD_MTH11.Caption = "Month 11 Quantity Sold"
            Me.columnQTY_SOLD_MTH12.Caption = "Month 12 Quantity Sold"
            Me.columnQTY_SOLD_MTH2.Caption = "Month 2 Quantity Sold"
            Me.columnQTY_SOLD_MTH3.Caption = "Month 3 Quantity Sold"
            Me.columnQTY_SOLD_MTH4.Caption = "Month 4 Quantity Sold"
            Me.columnQTY_SOLD_MTH5.Caption = "Month 5 Quantity Sold"
            Me.columnQTY_SOLD_MTH6.Caption = "Month 6 Quantity Sold"
            Me.columnQTY_SOLD_MTH7.Caption = "Month 7 Quantity Sold"
            Me.columnQTY_SOLD_MTH8.Caption = "Month 8 Quantity Sold"
            Me.columnQTY_SOLD_MTH9.Caption = "Month 9 Quantity Sold"
            Me.columnRECORD_CREATE_DATE.Caption = "Date and time when the record was created"
            Me.columnRECORD_DELETED.Caption = "Flag denoting if the record has been deleted"
            Me.columnRECORD_MODIFY_DATE.Caption = "Date and time when the record was modified"
            Me.columnSALES_BF.Caption = "Brought Forward Sales"
            Me.columnSALES_FUTURE.Caption = "Future Sales"
            Me.columnSALES_MTH1.Caption = "Month 1 Sales"
            Me.columnSALES_MTH10.Caption = "Month 10 Sales"
            Me.columnSALES_MTH11.Caption = "Month 11 Sales"
            Me.columnSALES_MTH12.Caption = "Month 12 Sales"
            Me.columnSALES_MTH2.Caption = "Month 2 Sales"
            Me.columnSALES_MTH3.Caption = "Month 3 Sales"
            Me.columnSALES_MTH4.Caption = "Month 4 Sales"
            Me.columnSALES_MTH5.Caption = "Month 5 Sales"
            Me.columnSALES_MTH6.Caption = "Month 6 Sales"
            Me.columnSALES_MTH7.Caption = "Month 7 Sales"
            Me.columnSALES_MTH8.Caption = "Month 8 Sales"
            Me.columnSALES_MTH9.Caption = "Month 9 Sales"
            Me.columnSALES_PRICE.Caption = "Sale Price"
            Me.columnSTOCK_CAT.Caption = "Stock Category Number"
            Me.columnSTOCK_CODE.AllowDBNull = false
            Me.columnSTOCK_CODE.Unique = true
            Me.columnSTOCK_CODE.Caption = "Stock Code"
            Me.columnSTOCK_CODE.MaxLength = 30
            Me.columnSTOCK_TAKE_DATE.Caption = "Stock Take Date"
            Me.columnSUPPLIER_PART_NUMBER.Caption = "Supplier's Part Number"
            Me.columnSUPPLIER_PART_NUMBER.MaxLength = 16
            Me.columnTAX_CODE.Caption = "Tax Code"
            Me.columnUNIT_OF_SALE.Caption = "Unit of Sale"
            Me.columnUNIT_OF_SALE.MaxLength = 8
            Me.columnUNIT_WEIGHT.Caption = "Unit of Weight"
            Me.columnWEB_DESCRIPTION.Caption = "Web Description"
            Me.columnWEB_DESCRIPTION.MaxLength = 60
            Me.columnWEB_IMAGE.Caption = "Web Image Filename"
            Me.columnWEB_IMAGE.MaxLength = 60
            Me.columnWEB_LONGDESCRIPTION.Caption = "Web Long Description"
            Me.columnWEB_LONGDESCRIPTION.MaxLength = 1023
            Me.columnWEB_PUBLISH.Caption = "Web Publish Flag"
            Me.columnWEB_SPECIAL_OFFER.Caption = "Web Special Offer"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewStockRecordRow() As StockRecordRow
            Return CType(Me.NewRow,StockRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StockRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StockRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StockRecordRowChangedEvent) Is Nothing) Then
                RaiseEvent StockRecordRowChanged(Me, New StockRecordRowChangeEvent(CType(e.Row,StockRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StockRecordRowChangingEvent) Is Nothing) Then
                RaiseEvent StockRecordRowChanging(Me, New StockRecordRowChangeEvent(CType(e.Row,StockRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StockRecordRowDeletedEvent) Is Nothing) Then
                RaiseEvent StockRecordRowDeleted(Me, New StockRecordRowChangeEvent(CType(e.Row,StockRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StockRecordRowDeletingEvent) Is Nothing) Then
                RaiseEvent StockRecordRowDeleting(Me, New StockRecordRowChangeEvent(CType(e.Row,StockRecordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveStockRecordRow(ByVal row As StockRecordRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SageData = New SageData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StockRecordDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
