Partial Class EditOrder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("OrderItems", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductCode")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TaxCode")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comment1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comment2")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ItemType")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Location")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Weight")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlwaysUseThisNominalCode")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlwaysUseThisTaxCode")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NominalCode")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Details")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DeptNumber")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Category")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageSupplierAcc")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ItemDiscount")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ItemDiscountAmount")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BarCode")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExRef")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TaxAmount")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExternalOrderReference")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobReference")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ItemProjectRef")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnlyUseSoiDiscounts")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SortOrder", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostPrice")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EditCustomData", 0)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomFields", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppTable")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CascadeToPOP")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportValue", 0)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomFields", -1)
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppTable")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CascadeToPOP")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportValue", 0)
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TabPageDetails = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LblTotal = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox28 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.OrderItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New LansaRix.DataDataSet()
        Me.GroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TextBox46 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.OrdersSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label47 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox15 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox16 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox17 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox18 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox19 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox20 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox21 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label9 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label10 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label11 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label12 = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label30 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox25 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox7 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label2 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label3 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label5 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label6 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label7 = New Infragistics.Win.Misc.UltraLabel()
        Me.TabPageOrderDetails = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox10 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraTextEditor5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label51 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label53 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox50 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox48 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label45 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox44 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox5 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor11 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor10 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor9 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor8 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DrpPaymentType = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor7 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label57 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox54 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label56 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox53 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label55 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox52 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label52 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label50 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox47 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.LstInsertAs = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label49 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label46 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox45 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label44 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label43 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox36 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label42 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox33 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TxtInvoiceSopType = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label21 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox34 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox26 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label33 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label24 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox29 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox9 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.OrderCustomDataGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CustomFieldsOrdersSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox7 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TextBox27 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox24 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label23 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label20 = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox6 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label34 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label35 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label36 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label37 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label38 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label39 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label40 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox14 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox37 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox39 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox40 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox41 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox42 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox43 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TabPageFooterDetails = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox8 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.CustomerCustomDataGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CustomFieldsCustomersSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label54 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox51 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CustomersSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label25 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox8 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label27 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox32 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label28 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox35 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label29 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox38 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.LstCurrencyList = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label48 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox30 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label32 = New Infragistics.Win.Misc.UltraLabel()
        Me.LstCountryCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label19 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox9 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox10 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox11 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox12 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox13 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox22 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox23 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label13 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label14 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label15 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label16 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label17 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label18 = New Infragistics.Win.Misc.UltraLabel()
        Me.TabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Button1 = New Infragistics.Win.Misc.UltraButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor12 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.TabPageDetails.SuspendLayout()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageOrderDetails.SuspendLayout()
        CType(Me.GroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UltraTextEditor11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrpPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstInsertAs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtInvoiceSopType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.OrderCustomDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomFieldsOrdersSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageFooterDetails.SuspendLayout()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.CustomerCustomDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomFieldsCustomersSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.LstCurrencyList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstCountryCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UltraTextEditor12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPageDetails
        '
        Me.TabPageDetails.Controls.Add(Me.LblTotal)
        Me.TabPageDetails.Controls.Add(Me.TextBox28)
        Me.TabPageDetails.Controls.Add(Me.Label31)
        Me.TabPageDetails.Controls.Add(Me.UltraGrid1)
        Me.TabPageDetails.Controls.Add(Me.GroupBox1)
        Me.TabPageDetails.Controls.Add(Me.GroupBox2)
        Me.TabPageDetails.Location = New System.Drawing.Point(-10000, -10000)
        Me.TabPageDetails.Name = "TabPageDetails"
        Me.TabPageDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDetails.Size = New System.Drawing.Size(755, 680)
        '
        'LblTotal
        '
        Me.LblTotal.BackColorInternal = System.Drawing.Color.White
        Me.LblTotal.Location = New System.Drawing.Point(628, 559)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(106, 18)
        Me.LblTotal.TabIndex = 5
        Me.LblTotal.Text = "Label32"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(627, 558)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(108, 21)
        Me.TextBox28.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(543, 561)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(81, 14)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Total (Exc Tax)"
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.OrderItemsBindingSource
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn3.Header.Caption = "Product Code"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(94, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Width = 83
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(289, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn5.Header.VisiblePosition = 7
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance11
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(88, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance12
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance13
        UltraGridColumn7.Header.Caption = "Tax Code"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn7.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(68, 0)
        UltraGridColumn7.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.Width = 65
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn11.Header.VisiblePosition = 13
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance14.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance14
        UltraGridColumn13.Format = ""
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance15
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn13.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn13.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn13.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(80, 0)
        UltraGridColumn13.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn13.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn13.Width = 68
        UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn17.Header.VisiblePosition = 17
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn18.Header.VisiblePosition = 18
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn19.Header.VisiblePosition = 19
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn20.Header.VisiblePosition = 20
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 21
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 22
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn23.Header.VisiblePosition = 23
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 24
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.Caption = "TaxA mount"
        UltraGridColumn25.Header.VisiblePosition = 25
        UltraGridColumn25.NullText = "Auto"
        UltraGridColumn25.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn25.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn25.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(72, 0)
        UltraGridColumn25.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn25.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn26.Header.VisiblePosition = 26
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 27
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 28
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 29
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.Caption = "Sort"
        UltraGridColumn30.Header.VisiblePosition = 30
        UltraGridColumn30.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn30.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn30.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(46, 0)
        UltraGridColumn30.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn30.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn31.Header.VisiblePosition = 31
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn32.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn32.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.None
        UltraGridColumn32.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn32.CellButtonAppearance = Appearance16
        UltraGridColumn32.DefaultCellValue = "..."
        UltraGridColumn32.Header.Caption = ""
        UltraGridColumn32.Header.Fixed = True
        UltraGridColumn32.Header.VisiblePosition = 12
        UltraGridColumn32.LockedWidth = True
        UltraGridColumn32.MaxWidth = 20
        UltraGridColumn32.MinWidth = 20
        UltraGridColumn32.NullText = "..."
        UltraGridColumn32.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn32.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn32.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(31, 0)
        UltraGridColumn32.RowLayoutColumnInfo.SpanX = 1
        UltraGridColumn32.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn32.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn32.Width = 20
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.UltraGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(13, 221)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(721, 331)
        Me.UltraGrid1.TabIndex = 3
        '
        'OrderItemsBindingSource
        '
        Me.OrderItemsBindingSource.DataMember = "OrderItems"
        Me.OrderItemsBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox46)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.TextBox17)
        Me.GroupBox1.Controls.Add(Me.TextBox18)
        Me.GroupBox1.Controls.Add(Me.TextBox19)
        Me.GroupBox1.Controls.Add(Me.TextBox20)
        Me.GroupBox1.Controls.Add(Me.TextBox21)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(378, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 206)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Delivery Address"
        '
        'TextBox46
        '
        Me.TextBox46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelCompanyName", True))
        Me.TextBox46.Location = New System.Drawing.Point(108, 18)
        Me.TextBox46.MaxLength = 60
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(204, 21)
        Me.TextBox46.TabIndex = 19
        '
        'OrdersSource1
        '
        Me.OrdersSource1.DataMember = "Orders"
        Me.OrdersSource1.DataSource = Me.DataDataSet
        '
        'Label47
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.Label47.Appearance = Appearance17
        Me.Label47.Location = New System.Drawing.Point(6, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 19)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Company Name"
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelCountry", True))
        Me.TextBox15.Location = New System.Drawing.Point(108, 172)
        Me.TextBox15.MaxLength = 60
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(204, 21)
        Me.TextBox15.TabIndex = 6
        '
        'Label4
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.Label4.Appearance = Appearance18
        Me.Label4.Location = New System.Drawing.Point(17, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 19)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Country"
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelContactName", True))
        Me.TextBox16.Location = New System.Drawing.Point(108, 40)
        Me.TextBox16.MaxLength = 60
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(204, 21)
        Me.TextBox16.TabIndex = 0
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelAddress1", True))
        Me.TextBox17.Location = New System.Drawing.Point(108, 62)
        Me.TextBox17.MaxLength = 60
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(204, 21)
        Me.TextBox17.TabIndex = 1
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelAddress2", True))
        Me.TextBox18.Location = New System.Drawing.Point(108, 84)
        Me.TextBox18.MaxLength = 60
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(204, 21)
        Me.TextBox18.TabIndex = 2
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelTown", True))
        Me.TextBox19.Location = New System.Drawing.Point(108, 106)
        Me.TextBox19.MaxLength = 60
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(204, 21)
        Me.TextBox19.TabIndex = 3
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelCounty", True))
        Me.TextBox20.Location = New System.Drawing.Point(108, 128)
        Me.TextBox20.MaxLength = 60
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(204, 21)
        Me.TextBox20.TabIndex = 4
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DelPostCode", True))
        Me.TextBox21.Location = New System.Drawing.Point(108, 150)
        Me.TextBox21.MaxLength = 60
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(204, 21)
        Me.TextBox21.TabIndex = 5
        '
        'Label8
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.Label8.Appearance = Appearance19
        Me.Label8.Location = New System.Drawing.Point(17, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 19)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Contact Name"
        '
        'Label9
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.Label9.Appearance = Appearance20
        Me.Label9.Location = New System.Drawing.Point(17, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 19)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Address"
        '
        'Label10
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.Label10.Appearance = Appearance21
        Me.Label10.Location = New System.Drawing.Point(17, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 19)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Town"
        '
        'Label11
        '
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.Label11.Appearance = Appearance22
        Me.Label11.Location = New System.Drawing.Point(17, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 19)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "County"
        '
        'Label12
        '
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.Label12.Appearance = Appearance23
        Me.Label12.Location = New System.Drawing.Point(17, 151)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 19)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Postcode"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.TextBox25)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(356, 206)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Invoice/Order Address"
        '
        'Label30
        '
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.Label30.Appearance = Appearance24
        Me.Label30.Location = New System.Drawing.Point(17, 173)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 19)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "Telephone"
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "Telephone", True))
        Me.TextBox25.Location = New System.Drawing.Point(108, 172)
        Me.TextBox25.MaxLength = 60
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(204, 21)
        Me.TextBox25.TabIndex = 16
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CompanyName", True))
        Me.TextBox7.Location = New System.Drawing.Point(108, 18)
        Me.TextBox7.MaxLength = 60
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(204, 21)
        Me.TextBox7.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "ContactName", True))
        Me.TextBox1.Location = New System.Drawing.Point(108, 40)
        Me.TextBox1.MaxLength = 60
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(204, 21)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "Address1", True))
        Me.TextBox2.Location = New System.Drawing.Point(108, 62)
        Me.TextBox2.MaxLength = 60
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(204, 21)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "Address2", True))
        Me.TextBox3.Location = New System.Drawing.Point(108, 84)
        Me.TextBox3.MaxLength = 60
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(204, 21)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "Town", True))
        Me.TextBox4.Location = New System.Drawing.Point(108, 106)
        Me.TextBox4.MaxLength = 60
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(204, 21)
        Me.TextBox4.TabIndex = 4
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "County", True))
        Me.TextBox5.Location = New System.Drawing.Point(108, 128)
        Me.TextBox5.MaxLength = 60
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(204, 21)
        Me.TextBox5.TabIndex = 5
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "PostCode", True))
        Me.TextBox6.Location = New System.Drawing.Point(108, 150)
        Me.TextBox6.MaxLength = 60
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(204, 21)
        Me.TextBox6.TabIndex = 6
        '
        'Label1
        '
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.Label1.Appearance = Appearance25
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Name"
        '
        'Label2
        '
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.Label2.Appearance = Appearance26
        Me.Label2.Location = New System.Drawing.Point(17, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Contact Name"
        '
        'Label3
        '
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.Label3.Appearance = Appearance27
        Me.Label3.Location = New System.Drawing.Point(17, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 19)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Address"
        '
        'Label5
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.Label5.Appearance = Appearance28
        Me.Label5.Location = New System.Drawing.Point(17, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 19)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Town"
        '
        'Label6
        '
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.Label6.Appearance = Appearance29
        Me.Label6.Location = New System.Drawing.Point(17, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "County"
        '
        'Label7
        '
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.Label7.Appearance = Appearance30
        Me.Label7.Location = New System.Drawing.Point(17, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 19)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Postcode"
        '
        'TabPageOrderDetails
        '
        Me.TabPageOrderDetails.Controls.Add(Me.GroupBox10)
        Me.TabPageOrderDetails.Controls.Add(Me.GroupBox5)
        Me.TabPageOrderDetails.Controls.Add(Me.GroupBox9)
        Me.TabPageOrderDetails.Controls.Add(Me.GroupBox7)
        Me.TabPageOrderDetails.Controls.Add(Me.GroupBox6)
        Me.TabPageOrderDetails.Location = New System.Drawing.Point(1, 23)
        Me.TabPageOrderDetails.Name = "TabPageOrderDetails"
        Me.TabPageOrderDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageOrderDetails.Size = New System.Drawing.Size(755, 680)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.UltraTextEditor12)
        Me.GroupBox10.Controls.Add(Me.UltraLabel12)
        Me.GroupBox10.Controls.Add(Me.UltraTextEditor5)
        Me.GroupBox10.Controls.Add(Me.UltraLabel5)
        Me.GroupBox10.Controls.Add(Me.UltraTextEditor4)
        Me.GroupBox10.Controls.Add(Me.UltraLabel4)
        Me.GroupBox10.Controls.Add(Me.UltraTextEditor3)
        Me.GroupBox10.Controls.Add(Me.UltraLabel3)
        Me.GroupBox10.Controls.Add(Me.UltraTextEditor2)
        Me.GroupBox10.Controls.Add(Me.UltraLabel2)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.Label53)
        Me.GroupBox10.Controls.Add(Me.TextBox50)
        Me.GroupBox10.Controls.Add(Me.TextBox48)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.TextBox44)
        Me.GroupBox10.Location = New System.Drawing.Point(13, 238)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(313, 287)
        Me.GroupBox10.TabIndex = 62
        Me.GroupBox10.Text = "Global"
        '
        'UltraTextEditor5
        '
        Me.UltraTextEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "OrderDiscountAmount", True))
        Me.UltraTextEditor5.Location = New System.Drawing.Point(237, 134)
        Me.UltraTextEditor5.MaxLength = 60
        Me.UltraTextEditor5.Name = "UltraTextEditor5"
        Me.UltraTextEditor5.ReadOnly = True
        Me.UltraTextEditor5.Size = New System.Drawing.Size(64, 21)
        Me.UltraTextEditor5.TabIndex = 75
        '
        'UltraLabel5
        '
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance31
        Me.UltraLabel5.Location = New System.Drawing.Point(168, 136)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(63, 19)
        Me.UltraLabel5.TabIndex = 76
        Me.UltraLabel5.Text = "Discount £"
        '
        'UltraTextEditor4
        '
        Me.UltraTextEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "OrderDiscount", True))
        Me.UltraTextEditor4.Location = New System.Drawing.Point(97, 134)
        Me.UltraTextEditor4.MaxLength = 60
        Me.UltraTextEditor4.Name = "UltraTextEditor4"
        Me.UltraTextEditor4.ReadOnly = True
        Me.UltraTextEditor4.Size = New System.Drawing.Size(64, 21)
        Me.UltraTextEditor4.TabIndex = 73
        '
        'UltraLabel4
        '
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance32
        Me.UltraLabel4.Location = New System.Drawing.Point(16, 136)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(75, 19)
        Me.UltraLabel4.TabIndex = 74
        Me.UltraLabel4.Text = "Discount %"
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "ProjectRef", True))
        Me.UltraTextEditor3.Location = New System.Drawing.Point(97, 110)
        Me.UltraTextEditor3.MaxLength = 60
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.Size = New System.Drawing.Size(204, 21)
        Me.UltraTextEditor3.TabIndex = 71
        '
        'UltraLabel3
        '
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance33
        Me.UltraLabel3.Location = New System.Drawing.Point(16, 112)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(75, 19)
        Me.UltraLabel3.TabIndex = 72
        Me.UltraLabel3.Text = "Project Ref"
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "GlobalDeptNumber", True))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(97, 86)
        Me.UltraTextEditor2.MaxLength = 60
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(204, 21)
        Me.UltraTextEditor2.TabIndex = 69
        '
        'UltraLabel2
        '
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance34
        Me.UltraLabel2.Location = New System.Drawing.Point(16, 88)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(75, 19)
        Me.UltraLabel2.TabIndex = 70
        Me.UltraLabel2.Text = "Department"
        '
        'Label51
        '
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.Label51.Appearance = Appearance35
        Me.Label51.Location = New System.Drawing.Point(20, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(71, 19)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "Details"
        '
        'Label53
        '
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.Label53.Appearance = Appearance36
        Me.Label53.Location = New System.Drawing.Point(23, 22)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 19)
        Me.Label53.TabIndex = 61
        Me.Label53.Text = "Tax Code"
        '
        'TextBox50
        '
        EditorButton1.Text = "..."
        Me.TextBox50.ButtonsRight.Add(EditorButton1)
        Me.TextBox50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "GlobalTaxCode", True))
        Me.TextBox50.Location = New System.Drawing.Point(97, 19)
        Me.TextBox50.MaxLength = 60
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(204, 21)
        Me.TextBox50.TabIndex = 59
        '
        'TextBox48
        '
        Me.TextBox48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "GlobalDetails", True))
        Me.TextBox48.Location = New System.Drawing.Point(97, 41)
        Me.TextBox48.MaxLength = 60
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(204, 21)
        Me.TextBox48.TabIndex = 56
        '
        'Label45
        '
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.Label45.Appearance = Appearance37
        Me.Label45.Location = New System.Drawing.Point(12, 66)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(79, 19)
        Me.Label45.TabIndex = 49
        Me.Label45.Text = "Nominal Code"
        '
        'TextBox44
        '
        EditorButton2.Text = "..."
        Me.TextBox44.ButtonsRight.Add(EditorButton2)
        Me.TextBox44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "GlobalNominalCode", True))
        Me.TextBox44.Location = New System.Drawing.Point(97, 63)
        Me.TextBox44.MaxLength = 8
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(204, 21)
        Me.TextBox44.TabIndex = 48
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.UltraLabel11)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor11)
        Me.GroupBox5.Controls.Add(Me.UltraLabel10)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor10)
        Me.GroupBox5.Controls.Add(Me.UltraLabel9)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor9)
        Me.GroupBox5.Controls.Add(Me.UltraLabel8)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor8)
        Me.GroupBox5.Controls.Add(Me.DrpPaymentType)
        Me.GroupBox5.Controls.Add(Me.UltraLabel7)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor7)
        Me.GroupBox5.Controls.Add(Me.UltraLabel6)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor6)
        Me.GroupBox5.Controls.Add(Me.UltraLabel1)
        Me.GroupBox5.Controls.Add(Me.UltraTextEditor1)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.TextBox54)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.TextBox53)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.TextBox52)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.TextBox47)
        Me.GroupBox5.Controls.Add(Me.LstInsertAs)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.TextBox45)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.TextBox36)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.TextBox33)
        Me.GroupBox5.Controls.Add(Me.TxtInvoiceSopType)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TextBox34)
        Me.GroupBox5.Controls.Add(Me.TextBox26)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.TextBox29)
        Me.GroupBox5.Location = New System.Drawing.Point(332, 52)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(401, 473)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.Text = "Misc"
        '
        'UltraLabel11
        '
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance38
        Me.UltraLabel11.Location = New System.Drawing.Point(9, 438)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel11.TabIndex = 81
        Me.UltraLabel11.Text = "Quote Status"
        '
        'UltraTextEditor11
        '
        Me.UltraTextEditor11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "QuoteStatus", True))
        Me.UltraTextEditor11.Location = New System.Drawing.Point(133, 436)
        Me.UltraTextEditor11.MaxLength = 60
        Me.UltraTextEditor11.Name = "UltraTextEditor11"
        Me.UltraTextEditor11.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor11.TabIndex = 80
        '
        'UltraLabel10
        '
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance39
        Me.UltraLabel10.Location = New System.Drawing.Point(9, 416)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel10.TabIndex = 79
        Me.UltraLabel10.Text = "Quote Expires"
        '
        'UltraTextEditor10
        '
        Me.UltraTextEditor10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "QuoteExpires", True))
        Me.UltraTextEditor10.Location = New System.Drawing.Point(133, 414)
        Me.UltraTextEditor10.MaxLength = 60
        Me.UltraTextEditor10.Name = "UltraTextEditor10"
        Me.UltraTextEditor10.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor10.TabIndex = 78
        '
        'UltraLabel9
        '
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance40
        Me.UltraLabel9.Location = New System.Drawing.Point(9, 196)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel9.TabIndex = 77
        Me.UltraLabel9.Text = "Payment Amount"
        '
        'UltraTextEditor9
        '
        Me.UltraTextEditor9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "PaymentAmount", True))
        Me.UltraTextEditor9.Location = New System.Drawing.Point(133, 194)
        Me.UltraTextEditor9.MaxLength = 60
        Me.UltraTextEditor9.Name = "UltraTextEditor9"
        Me.UltraTextEditor9.NullText = "Auto"
        Me.UltraTextEditor9.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor9.TabIndex = 76
        '
        'UltraLabel8
        '
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance41
        Me.UltraLabel8.Location = New System.Drawing.Point(9, 86)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel8.TabIndex = 75
        Me.UltraLabel8.Text = "Carriage Tax Amount"
        '
        'UltraTextEditor8
        '
        Me.UltraTextEditor8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CarriageTaxAmount", True))
        Me.UltraTextEditor8.Location = New System.Drawing.Point(133, 84)
        Me.UltraTextEditor8.MaxLength = 60
        Me.UltraTextEditor8.Name = "UltraTextEditor8"
        Me.UltraTextEditor8.NullText = "Auto"
        Me.UltraTextEditor8.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor8.TabIndex = 74
        '
        'DrpPaymentType
        '
        Me.DrpPaymentType.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersSource1, "PaymentType", True))
        Me.DrpPaymentType.DisplayMember = "text"
        Me.DrpPaymentType.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.DrpPaymentType.Location = New System.Drawing.Point(133, 260)
        Me.DrpPaymentType.Name = "DrpPaymentType"
        Me.DrpPaymentType.Size = New System.Drawing.Size(212, 21)
        Me.DrpPaymentType.TabIndex = 73
        Me.DrpPaymentType.ValueMember = "value"
        '
        'UltraLabel7
        '
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance42
        Me.UltraLabel7.Location = New System.Drawing.Point(9, 394)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel7.TabIndex = 72
        Me.UltraLabel7.Text = " Transaction Inv Ref"
        '
        'UltraTextEditor7
        '
        Me.UltraTextEditor7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "TransactionInvoiceRef", True))
        Me.UltraTextEditor7.Location = New System.Drawing.Point(133, 392)
        Me.UltraTextEditor7.MaxLength = 60
        Me.UltraTextEditor7.Name = "UltraTextEditor7"
        Me.UltraTextEditor7.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor7.TabIndex = 71
        '
        'UltraLabel6
        '
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance43
        Me.UltraLabel6.Location = New System.Drawing.Point(9, 372)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel6.TabIndex = 70
        Me.UltraLabel6.Text = "Transaction Details"
        '
        'UltraTextEditor6
        '
        Me.UltraTextEditor6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "TransactionDetails", True))
        Me.UltraTextEditor6.Location = New System.Drawing.Point(133, 370)
        Me.UltraTextEditor6.MaxLength = 60
        Me.UltraTextEditor6.Name = "UltraTextEditor6"
        Me.UltraTextEditor6.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor6.TabIndex = 69
        '
        'UltraLabel1
        '
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance44
        Me.UltraLabel1.Location = New System.Drawing.Point(9, 350)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(118, 19)
        Me.UltraLabel1.TabIndex = 68
        Me.UltraLabel1.Text = "Carriage Department"
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CarriageDeptNumber", True))
        Me.UltraTextEditor1.Location = New System.Drawing.Point(133, 348)
        Me.UltraTextEditor1.MaxLength = 60
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(212, 21)
        Me.UltraTextEditor1.TabIndex = 67
        '
        'Label57
        '
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.Label57.Appearance = Appearance45
        Me.Label57.Location = New System.Drawing.Point(9, 325)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(118, 19)
        Me.Label57.TabIndex = 66
        Me.Label57.Text = "Consignment No"
        '
        'TextBox54
        '
        Me.TextBox54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "ConsignmentNo", True))
        Me.TextBox54.Location = New System.Drawing.Point(133, 326)
        Me.TextBox54.MaxLength = 60
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(212, 21)
        Me.TextBox54.TabIndex = 65
        '
        'Label56
        '
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.Label56.Appearance = Appearance46
        Me.Label56.Location = New System.Drawing.Point(9, 303)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(118, 19)
        Me.Label56.TabIndex = 64
        Me.Label56.Text = "Courier"
        '
        'TextBox53
        '
        Me.TextBox53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "Courier", True))
        Me.TextBox53.Location = New System.Drawing.Point(133, 304)
        Me.TextBox53.MaxLength = 60
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(212, 21)
        Me.TextBox53.TabIndex = 63
        '
        'Label55
        '
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.Label55.Appearance = Appearance47
        Me.Label55.Location = New System.Drawing.Point(9, 281)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(118, 19)
        Me.Label55.TabIndex = 62
        Me.Label55.Text = "Sage Supplier Acc"
        '
        'TextBox52
        '
        EditorButton3.Text = "..."
        Me.TextBox52.ButtonsRight.Add(EditorButton3)
        Me.TextBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "SageSupplierAcc", True))
        Me.TextBox52.Location = New System.Drawing.Point(133, 282)
        Me.TextBox52.MaxLength = 60
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(212, 21)
        Me.TextBox52.TabIndex = 61
        '
        'Label52
        '
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.Label52.Appearance = Appearance48
        Me.Label52.Location = New System.Drawing.Point(42, 259)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 19)
        Me.Label52.TabIndex = 60
        Me.Label52.Text = "Payment Type"
        '
        'Label50
        '
        Appearance49.TextHAlignAsString = "Right"
        Appearance49.TextVAlignAsString = "Middle"
        Me.Label50.Appearance = Appearance49
        Me.Label50.Location = New System.Drawing.Point(9, 237)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(118, 19)
        Me.Label50.TabIndex = 55
        Me.Label50.Text = "Payment Ref"
        '
        'TextBox47
        '
        Me.TextBox47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "PaymentRef", True))
        Me.TextBox47.Location = New System.Drawing.Point(133, 238)
        Me.TextBox47.MaxLength = 60
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(212, 21)
        Me.TextBox47.TabIndex = 54
        '
        'LstInsertAs
        '
        Me.LstInsertAs.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersSource1, "InsertAs", True))
        Me.LstInsertAs.DisplayMember = "text"
        Me.LstInsertAs.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.LstInsertAs.Location = New System.Drawing.Point(133, 17)
        Me.LstInsertAs.Name = "LstInsertAs"
        Me.LstInsertAs.Size = New System.Drawing.Size(212, 21)
        Me.LstInsertAs.TabIndex = 53
        Me.LstInsertAs.ValueMember = "value"
        '
        'Label49
        '
        Appearance50.TextHAlignAsString = "Right"
        Appearance50.TextVAlignAsString = "Middle"
        Me.Label49.Appearance = Appearance50
        Me.Label49.Location = New System.Drawing.Point(6, 19)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(118, 19)
        Me.Label49.TabIndex = 52
        Me.Label49.Text = "Insert As"
        '
        'Label46
        '
        Appearance51.TextHAlignAsString = "Right"
        Appearance51.TextVAlignAsString = "Middle"
        Me.Label46.Appearance = Appearance51
        Me.Label46.Location = New System.Drawing.Point(9, 215)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(118, 19)
        Me.Label46.TabIndex = 51
        Me.Label46.Text = "Despatch Date"
        '
        'TextBox45
        '
        Me.TextBox45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "DespatchDate", True))
        Me.TextBox45.Location = New System.Drawing.Point(133, 216)
        Me.TextBox45.MaxLength = 60
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(212, 21)
        Me.TextBox45.TabIndex = 50
        '
        'Label44
        '
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.Label44.Appearance = Appearance52
        Me.Label44.Location = New System.Drawing.Point(31, 171)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(96, 19)
        Me.Label44.TabIndex = 47
        Me.Label44.Text = "Bank Account"
        '
        'Label43
        '
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.Label43.Appearance = Appearance53
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 132)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(122, 14)
        Me.Label43.TabIndex = 44
        Me.Label43.Text = "Carriage Nominal Code"
        '
        'TextBox36
        '
        EditorButton4.Text = "..."
        Me.TextBox36.ButtonsRight.Add(EditorButton4)
        Me.TextBox36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "BankAccount", True))
        Me.TextBox36.Location = New System.Drawing.Point(133, 172)
        Me.TextBox36.MaxLength = 60
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(212, 21)
        Me.TextBox36.TabIndex = 46
        '
        'Label42
        '
        Appearance54.TextHAlignAsString = "Right"
        Appearance54.TextVAlignAsString = "Middle"
        Me.Label42.Appearance = Appearance54
        Me.Label42.Location = New System.Drawing.Point(28, 41)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 19)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "Invoice/SOP Type"
        '
        'TextBox33
        '
        EditorButton5.Text = "..."
        Me.TextBox33.ButtonsRight.Add(EditorButton5)
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CarriageNominalCode", True))
        Me.TextBox33.Location = New System.Drawing.Point(133, 128)
        Me.TextBox33.MaxLength = 8
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(212, 21)
        Me.TextBox33.TabIndex = 43
        '
        'TxtInvoiceSopType
        '
        Me.TxtInvoiceSopType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "InvoiceSOPType", True))
        Me.TxtInvoiceSopType.Location = New System.Drawing.Point(133, 39)
        Me.TxtInvoiceSopType.MaxLength = 60
        Me.TxtInvoiceSopType.Name = "TxtInvoiceSopType"
        Me.TxtInvoiceSopType.Size = New System.Drawing.Size(212, 21)
        Me.TxtInvoiceSopType.TabIndex = 44
        '
        'Label21
        '
        Appearance55.TextHAlignAsString = "Right"
        Appearance55.TextVAlignAsString = "Middle"
        Me.Label21.Appearance = Appearance55
        Me.Label21.Location = New System.Drawing.Point(9, 108)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 19)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Carriage Tax Code"
        '
        'TextBox34
        '
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "OrderTakenBy", True))
        Me.TextBox34.Location = New System.Drawing.Point(133, 150)
        Me.TextBox34.MaxLength = 60
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(212, 21)
        Me.TextBox34.TabIndex = 0
        '
        'TextBox26
        '
        EditorButton6.Text = "..."
        Me.TextBox26.ButtonsRight.Add(EditorButton6)
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CarriageTaxCode", True))
        Me.TextBox26.Location = New System.Drawing.Point(133, 106)
        Me.TextBox26.MaxLength = 60
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(212, 21)
        Me.TextBox26.TabIndex = 1
        '
        'Label33
        '
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.Label33.Appearance = Appearance56
        Me.Label33.Location = New System.Drawing.Point(31, 149)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 19)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "Taken By"
        '
        'Label24
        '
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.Label24.Appearance = Appearance57
        Me.Label24.Location = New System.Drawing.Point(42, 63)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 19)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "Carriage"
        '
        'TextBox29
        '
        Me.TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "Carriage", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.TextBox29.Location = New System.Drawing.Point(133, 61)
        Me.TextBox29.MaxLength = 60
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(212, 21)
        Me.TextBox29.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.OrderCustomDataGrid)
        Me.GroupBox9.Location = New System.Drawing.Point(13, 531)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.GroupBox9.Size = New System.Drawing.Size(722, 143)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.Text = "Custom Fields (Invoice/Sales Order/Purchase Order)"
        '
        'OrderCustomDataGrid
        '
        Me.OrderCustomDataGrid.DataSource = Me.CustomFieldsOrdersSource
        Me.OrderCustomDataGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn33.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.Header.Caption = "Import Field"
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn35.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(178, 20)
        UltraGridColumn36.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn39.Header.Caption = "Import Value"
        UltraGridColumn39.Header.VisiblePosition = 6
        UltraGridColumn39.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(458, 20)
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        UltraGridBand2.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.OrderCustomDataGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.OrderCustomDataGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.OrderCustomDataGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.OrderCustomDataGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.OrderCustomDataGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.OrderCustomDataGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.OrderCustomDataGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.OrderCustomDataGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.OrderCustomDataGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.OrderCustomDataGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.OrderCustomDataGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OrderCustomDataGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OrderCustomDataGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.OrderCustomDataGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.OrderCustomDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderCustomDataGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderCustomDataGrid.Location = New System.Drawing.Point(3, 16)
        Me.OrderCustomDataGrid.Name = "OrderCustomDataGrid"
        Me.OrderCustomDataGrid.Size = New System.Drawing.Size(716, 124)
        Me.OrderCustomDataGrid.TabIndex = 2
        '
        'CustomFieldsOrdersSource
        '
        Me.CustomFieldsOrdersSource.DataMember = "CustomFields"
        Me.CustomFieldsOrdersSource.DataSource = Me.DataDataSet
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox27)
        Me.GroupBox7.Controls.Add(Me.TextBox24)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Location = New System.Drawing.Point(13, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(720, 40)
        Me.GroupBox7.TabIndex = 2
        '
        'TextBox27
        '
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "OrderDate", True))
        Me.TextBox27.Location = New System.Drawing.Point(79, 9)
        Me.TextBox27.MaxLength = 60
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(204, 21)
        Me.TextBox27.TabIndex = 49
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "OrderID", True))
        Me.TextBox24.Location = New System.Drawing.Point(460, 10)
        Me.TextBox24.MaxLength = 60
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(204, 21)
        Me.TextBox24.TabIndex = 48
        '
        'Label23
        '
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.Label23.Appearance = Appearance58
        Me.Label23.Location = New System.Drawing.Point(8, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 19)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "Order Date"
        '
        'Label20
        '
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Middle"
        Me.Label20.Appearance = Appearance59
        Me.Label20.Location = New System.Drawing.Point(299, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(156, 19)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "Customer/Supplier Order No"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.TextBox14)
        Me.GroupBox6.Controls.Add(Me.TextBox37)
        Me.GroupBox6.Controls.Add(Me.TextBox39)
        Me.GroupBox6.Controls.Add(Me.TextBox40)
        Me.GroupBox6.Controls.Add(Me.TextBox41)
        Me.GroupBox6.Controls.Add(Me.TextBox42)
        Me.GroupBox6.Controls.Add(Me.TextBox43)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 52)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(313, 180)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.Text = "Credit Card"
        '
        'Label34
        '
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.Label34.Appearance = Appearance60
        Me.Label34.Location = New System.Drawing.Point(6, 150)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 19)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "Valid To"
        '
        'Label35
        '
        Appearance61.TextHAlignAsString = "Right"
        Appearance61.TextVAlignAsString = "Middle"
        Me.Label35.Appearance = Appearance61
        Me.Label35.Location = New System.Drawing.Point(6, 128)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 19)
        Me.Label35.TabIndex = 48
        Me.Label35.Text = "Valid From"
        '
        'Label36
        '
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.Label36.Appearance = Appearance62
        Me.Label36.Location = New System.Drawing.Point(6, 106)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 19)
        Me.Label36.TabIndex = 47
        Me.Label36.Text = "Auth Code"
        '
        'Label37
        '
        Appearance63.TextHAlignAsString = "Right"
        Appearance63.TextVAlignAsString = "Middle"
        Me.Label37.Appearance = Appearance63
        Me.Label37.Location = New System.Drawing.Point(6, 84)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 19)
        Me.Label37.TabIndex = 46
        Me.Label37.Text = "Name On Card"
        '
        'Label38
        '
        Appearance64.TextHAlignAsString = "Right"
        Appearance64.TextVAlignAsString = "Middle"
        Me.Label38.Appearance = Appearance64
        Me.Label38.Location = New System.Drawing.Point(6, 62)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 19)
        Me.Label38.TabIndex = 45
        Me.Label38.Text = "Issue No"
        '
        'Label39
        '
        Appearance65.TextHAlignAsString = "Right"
        Appearance65.TextVAlignAsString = "Middle"
        Me.Label39.Appearance = Appearance65
        Me.Label39.Location = New System.Drawing.Point(6, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 19)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "Card Type"
        '
        'Label40
        '
        Appearance66.TextHAlignAsString = "Right"
        Appearance66.TextVAlignAsString = "Middle"
        Me.Label40.Appearance = Appearance66
        Me.Label40.Location = New System.Drawing.Point(6, 19)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 19)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "Card Number"
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcValidTo", True))
        Me.TextBox14.Location = New System.Drawing.Point(97, 150)
        Me.TextBox14.MaxLength = 60
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(204, 21)
        Me.TextBox14.TabIndex = 6
        '
        'TextBox37
        '
        Me.TextBox37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcNumber", True))
        Me.TextBox37.Location = New System.Drawing.Point(97, 18)
        Me.TextBox37.MaxLength = 60
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(204, 21)
        Me.TextBox37.TabIndex = 0
        '
        'TextBox39
        '
        Me.TextBox39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcAuthCode", True))
        Me.TextBox39.Location = New System.Drawing.Point(97, 106)
        Me.TextBox39.MaxLength = 60
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(204, 21)
        Me.TextBox39.TabIndex = 4
        '
        'TextBox40
        '
        Me.TextBox40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcNameOnCard", True))
        Me.TextBox40.Location = New System.Drawing.Point(97, 84)
        Me.TextBox40.MaxLength = 60
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(204, 21)
        Me.TextBox40.TabIndex = 3
        '
        'TextBox41
        '
        Me.TextBox41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcValidFrom", True))
        Me.TextBox41.Location = New System.Drawing.Point(97, 128)
        Me.TextBox41.MaxLength = 60
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(204, 21)
        Me.TextBox41.TabIndex = 5
        '
        'TextBox42
        '
        Me.TextBox42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcIssueNo", True))
        Me.TextBox42.Location = New System.Drawing.Point(97, 62)
        Me.TextBox42.MaxLength = 60
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(204, 21)
        Me.TextBox42.TabIndex = 2
        '
        'TextBox43
        '
        Me.TextBox43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "CcCardType", True))
        Me.TextBox43.Location = New System.Drawing.Point(97, 40)
        Me.TextBox43.MaxLength = 60
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(204, 21)
        Me.TextBox43.TabIndex = 1
        '
        'TabPageFooterDetails
        '
        Me.TabPageFooterDetails.Controls.Add(Me.GroupBox8)
        Me.TabPageFooterDetails.Controls.Add(Me.GroupBox4)
        Me.TabPageFooterDetails.Controls.Add(Me.GroupBox3)
        Me.TabPageFooterDetails.Location = New System.Drawing.Point(-10000, -10000)
        Me.TabPageFooterDetails.Name = "TabPageFooterDetails"
        Me.TabPageFooterDetails.Size = New System.Drawing.Size(755, 680)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CustomerCustomDataGrid)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 266)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.GroupBox8.Size = New System.Drawing.Size(719, 233)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.Text = "Custom Fields (Customer/Supplier)"
        '
        'CustomerCustomDataGrid
        '
        Me.CustomerCustomDataGrid.DataSource = Me.CustomFieldsCustomersSource
        Me.CustomerCustomDataGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn40.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn40.Header.VisiblePosition = 0
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn41.Header.VisiblePosition = 1
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn42.Header.Caption = "Import Field"
        UltraGridColumn42.Header.VisiblePosition = 2
        UltraGridColumn42.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(178, 20)
        UltraGridColumn43.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn43.Header.VisiblePosition = 3
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn44.Header.VisiblePosition = 4
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 5
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn46.Header.Caption = "Import Value"
        UltraGridColumn46.Header.VisiblePosition = 6
        UltraGridColumn46.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(458, 20)
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46})
        UltraGridBand3.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.CustomerCustomDataGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.CustomerCustomDataGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CustomerCustomDataGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.CustomerCustomDataGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.CustomerCustomDataGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.CustomerCustomDataGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.CustomerCustomDataGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.CustomerCustomDataGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.CustomerCustomDataGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.CustomerCustomDataGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.CustomerCustomDataGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.CustomerCustomDataGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.CustomerCustomDataGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.CustomerCustomDataGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CustomerCustomDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerCustomDataGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCustomDataGrid.Location = New System.Drawing.Point(3, 16)
        Me.CustomerCustomDataGrid.Name = "CustomerCustomDataGrid"
        Me.CustomerCustomDataGrid.Size = New System.Drawing.Size(713, 214)
        Me.CustomerCustomDataGrid.TabIndex = 2
        '
        'CustomFieldsCustomersSource
        '
        Me.CustomFieldsCustomersSource.DataMember = "CustomFields"
        Me.CustomFieldsCustomersSource.DataSource = Me.DataDataSet
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.TextBox51)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.TextBox32)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.TextBox35)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.TextBox38)
        Me.GroupBox4.Location = New System.Drawing.Point(383, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(349, 251)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.Text = "Misc"
        '
        'Label54
        '
        Appearance67.TextHAlignAsString = "Right"
        Appearance67.TextVAlignAsString = "Middle"
        Me.Label54.Appearance = Appearance67
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(27, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(75, 14)
        Me.Label54.TabIndex = 42
        Me.Label54.Text = "Sage Account"
        '
        'TextBox51
        '
        EditorButton7.Text = "..."
        Me.TextBox51.ButtonsRight.Add(EditorButton7)
        Me.TextBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "SageAccount", True))
        Me.TextBox51.Location = New System.Drawing.Point(108, 17)
        Me.TextBox51.MaxLength = 60
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(204, 21)
        Me.TextBox51.TabIndex = 41
        '
        'CustomersSource
        '
        Me.CustomersSource.DataMember = "Customers"
        Me.CustomersSource.DataSource = Me.DataDataSet
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CustomersSource, "TermsAgreed", True))
        Me.CheckBox1.Location = New System.Drawing.Point(108, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(149, 17)
        Me.CheckBox1.TabIndex = 40
        Me.CheckBox1.Text = "Terms Agreed"
        '
        'Label25
        '
        Appearance68.TextHAlignAsString = "Right"
        Appearance68.TextVAlignAsString = "Middle"
        Me.Label25.Appearance = Appearance68
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(32, 109)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 14)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "VAT Number"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "VatNumber", True))
        Me.TextBox8.Location = New System.Drawing.Point(108, 106)
        Me.TextBox8.MaxLength = 60
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(204, 21)
        Me.TextBox8.TabIndex = 3
        '
        'Label27
        '
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.Label27.Appearance = Appearance69
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(69, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 14)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "Email"
        '
        'TextBox32
        '
        Me.TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "EmailAddress", True))
        Me.TextBox32.Location = New System.Drawing.Point(108, 84)
        Me.TextBox32.MaxLength = 60
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(204, 21)
        Me.TextBox32.TabIndex = 2
        '
        'Label28
        '
        Appearance70.TextHAlignAsString = "Right"
        Appearance70.TextVAlignAsString = "Middle"
        Me.Label28.Appearance = Appearance70
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(79, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 14)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Fax"
        '
        'TextBox35
        '
        Me.TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "Fax", True))
        Me.TextBox35.Location = New System.Drawing.Point(108, 62)
        Me.TextBox35.MaxLength = 60
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(204, 21)
        Me.TextBox35.TabIndex = 1
        '
        'Label29
        '
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.Label29.Appearance = Appearance71
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(44, 44)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 14)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "Telephone"
        '
        'TextBox38
        '
        Me.TextBox38.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "Telephone", True))
        Me.TextBox38.Location = New System.Drawing.Point(108, 40)
        Me.TextBox38.MaxLength = 60
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(204, 21)
        Me.TextBox38.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LstCurrencyList)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.TextBox30)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.LstCountryCode)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.TextBox23)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(359, 251)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.Text = "Address"
        '
        'LstCurrencyList
        '
        Me.LstCurrencyList.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersSource, "Currency", True))
        Me.LstCurrencyList.Location = New System.Drawing.Point(108, 217)
        Me.LstCurrencyList.Name = "LstCurrencyList"
        Me.LstCurrencyList.Size = New System.Drawing.Size(204, 21)
        Me.LstCurrencyList.TabIndex = 53
        '
        'Label48
        '
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.Label48.Appearance = Appearance72
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(53, 220)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 14)
        Me.Label48.TabIndex = 54
        Me.Label48.Text = "Currency"
        '
        'TextBox30
        '
        EditorButton8.Text = "..."
        Me.TextBox30.ButtonsRight.Add(EditorButton8)
        Me.TextBox30.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersSource, "CustomerID", True))
        Me.TextBox30.Location = New System.Drawing.Point(108, 18)
        Me.TextBox30.MaxLength = 60
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(204, 21)
        Me.TextBox30.TabIndex = 51
        '
        'Label32
        '
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.Label32.Appearance = Appearance73
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(38, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 14)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "Cust/Sup ID"
        '
        'LstCountryCode
        '
        Me.LstCountryCode.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersSource, "CountryCode", True))
        Me.LstCountryCode.Location = New System.Drawing.Point(108, 194)
        Me.LstCountryCode.Name = "LstCountryCode"
        Me.LstCountryCode.Size = New System.Drawing.Size(204, 21)
        Me.LstCountryCode.SortStyle = Infragistics.Win.ValueListSortStyle.Ascending
        Me.LstCountryCode.TabIndex = 7
        '
        'Label19
        '
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.Label19.Appearance = Appearance74
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(29, 197)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 14)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Country Code"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "CompanyName", True))
        Me.TextBox9.Location = New System.Drawing.Point(108, 40)
        Me.TextBox9.MaxLength = 60
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(204, 21)
        Me.TextBox9.TabIndex = 0
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "ContactName", True))
        Me.TextBox10.Location = New System.Drawing.Point(108, 62)
        Me.TextBox10.MaxLength = 60
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(204, 21)
        Me.TextBox10.TabIndex = 1
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "Address1", True))
        Me.TextBox11.Location = New System.Drawing.Point(108, 84)
        Me.TextBox11.MaxLength = 60
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(204, 21)
        Me.TextBox11.TabIndex = 2
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "Address2", True))
        Me.TextBox12.Location = New System.Drawing.Point(108, 106)
        Me.TextBox12.MaxLength = 60
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(204, 21)
        Me.TextBox12.TabIndex = 3
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "Town", True))
        Me.TextBox13.Location = New System.Drawing.Point(108, 128)
        Me.TextBox13.MaxLength = 60
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(204, 21)
        Me.TextBox13.TabIndex = 4
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "County", True))
        Me.TextBox22.Location = New System.Drawing.Point(108, 150)
        Me.TextBox22.MaxLength = 60
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(204, 21)
        Me.TextBox22.TabIndex = 5
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersSource, "PostCode", True))
        Me.TextBox23.Location = New System.Drawing.Point(108, 172)
        Me.TextBox23.MaxLength = 60
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(204, 21)
        Me.TextBox23.TabIndex = 6
        '
        'Label13
        '
        Appearance75.TextHAlignAsString = "Right"
        Appearance75.TextVAlignAsString = "Middle"
        Me.Label13.Appearance = Appearance75
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Company Name"
        '
        'Label14
        '
        Appearance76.TextHAlignAsString = "Right"
        Appearance76.TextVAlignAsString = "Middle"
        Me.Label14.Appearance = Appearance76
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(27, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 14)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Contact Name"
        '
        'Label15
        '
        Appearance77.TextHAlignAsString = "Right"
        Appearance77.TextVAlignAsString = "Middle"
        Me.Label15.Appearance = Appearance77
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(57, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 14)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Address"
        '
        'Label16
        '
        Appearance78.TextHAlignAsString = "Right"
        Appearance78.TextVAlignAsString = "Middle"
        Me.Label16.Appearance = Appearance78
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(71, 131)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 14)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Town"
        '
        'Label17
        '
        Appearance79.TextHAlignAsString = "Right"
        Appearance79.TextVAlignAsString = "Middle"
        Me.Label17.Appearance = Appearance79
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(63, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 14)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "County"
        '
        'Label18
        '
        Appearance80.TextHAlignAsString = "Right"
        Appearance80.TextVAlignAsString = "Middle"
        Me.Label18.Appearance = Appearance80
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(52, 174)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(51, 14)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Postcode"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDetails)
        Me.TabControl1.Controls.Add(Me.TabPageOrderDetails)
        Me.TabControl1.Controls.Add(Me.TabPageFooterDetails)
        Me.TabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl1.Size = New System.Drawing.Size(759, 706)
        Me.TabControl1.TabIndex = 0
        UltraTab1.TabPage = Me.TabPageDetails
        UltraTab1.Text = "Order Details"
        UltraTab2.TabPage = Me.TabPageOrderDetails
        UltraTab2.Text = "More Details"
        UltraTab3.TabPage = Me.TabPageFooterDetails
        UltraTab3.Text = "Customer / Supplier Details"
        Me.TabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(755, 680)
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(310, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Save"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.91846!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.081545!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(765, 767)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 715)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(759, 49)
        Me.Panel1.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.Location = New System.Drawing.Point(382, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cancel"
        '
        'UltraTextEditor12
        '
        Me.UltraTextEditor12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersSource1, "NetValueDiscount", True))
        Me.UltraTextEditor12.Location = New System.Drawing.Point(237, 164)
        Me.UltraTextEditor12.MaxLength = 60
        Me.UltraTextEditor12.Name = "UltraTextEditor12"
        Me.UltraTextEditor12.Size = New System.Drawing.Size(64, 21)
        Me.UltraTextEditor12.TabIndex = 77
        '
        'UltraLabel12
        '
        Appearance81.TextHAlignAsString = "Right"
        Appearance81.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance81
        Me.UltraLabel12.Location = New System.Drawing.Point(79, 166)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(152, 19)
        Me.UltraLabel12.TabIndex = 78
        Me.UltraLabel12.Text = "Net Value Discount £"
        '
        'EditOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(775, 772)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditOrder"
        Me.Padding = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Order Details"
        Me.TabPageDetails.ResumeLayout(False)
        Me.TabPageDetails.PerformLayout()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        ' Sorted once its data set is initialised: Mono's BindingSource refuses a Sort before.
        Me.OrderItemsBindingSource.Sort = "SortOrder"
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageOrderDetails.ResumeLayout(False)
        CType(Me.GroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.UltraTextEditor11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrpPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstInsertAs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtInvoiceSopType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.OrderCustomDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomFieldsOrdersSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageFooterDetails.ResumeLayout(False)
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.CustomerCustomDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomFieldsCustomersSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.LstCurrencyList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstCountryCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.UltraTextEditor12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
