Option Strict Off
Option Explicit On

Partial Public Class SageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockRecordRow)
        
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
        
    End Class
    
End Class
