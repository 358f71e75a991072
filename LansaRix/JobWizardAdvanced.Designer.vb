Partial Class JobWizardAdvanced
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobWizardAdvanced))
        Dim UltraGridBand49 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomFields", -1)
        Dim UltraGridColumn691 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn692 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridColumn693 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField")
        Dim UltraGridColumn694 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppTable")
        Dim UltraGridColumn695 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn696 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CascadeToPOP")
        Dim UltraGridBand50 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomFields", -1)
        Dim UltraGridColumn701 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn702 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridColumn703 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField")
        Dim UltraGridColumn704 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppTable")
        Dim UltraGridColumn705 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn706 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CascadeToPOP")
        Dim UltraGridBand51 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomFields", -1)
        Dim UltraGridColumn711 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn712 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridColumn713 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField")
        Dim UltraGridColumn714 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppTable")
        Dim UltraGridColumn715 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn716 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CascadeToPOP")
        Dim UltraGridBand52 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomFields", -1)
        Dim UltraGridColumn721 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn722 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridColumn723 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField")
        Dim UltraGridColumn724 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppTable")
        Dim UltraGridColumn725 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn726 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CascadeToPOP")
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This can be used to populate any missing details on a line item in an Invoice, Sal" & _
                        "es Order or Purchase Order from the associated product record in sage", Infragistics.Win.ToolTipImage.Default, "Get Missing data from Sage", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This can be used to populate any missing details on a line item in an Invoice, Sal" & _
                        "es Order or Purchase Order from the associated product record in sage", Infragistics.Win.ToolTipImage.Default, "Get Missing data from Sage", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Default Supplier Account", Infragistics.Win.ToolTipImage.Default, "Supplier Account", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Check this box if you want Order Importer to manage stock levels in sage.", Infragistics.Win.ToolTipImage.Default, "Manage Stock", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This can be used to populate any missing details on a line item in an Invoice, Sal" & _
                        "es Order or Purchase Order from the associated product record in sage", Infragistics.Win.ToolTipImage.Default, "Get Missing data from Sage", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("You can pre-set the terms agreed for new customers and suppliers created by Order " & _
                        "Importer", Infragistics.Win.ToolTipImage.Default, "Terms Agreed", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Check this to check the Sage price lists for special customer prices and price lis" & _
                        "ts for each customer.", Infragistics.Win.ToolTipImage.Default, "Use Sage Pricelists", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This can be used to pull any missing address details in your import data from the " & _
                        "associated sage account", Infragistics.Win.ToolTipImage.Default, "Get Missing data from Sage", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("You can pre-set the terms agreed for new customers and suppliers created by Order " & _
                        "Importer", Infragistics.Win.ToolTipImage.Default, "Terms Agreed", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This will create purchase orders based on the contents of each order", Infragistics.Win.ToolTipImage.Default, "Generate Purchase Orders", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This option will force the application to re-use existing purchase orders that h" & _
                        "ave not been set as ""On Order"" or completed.", Infragistics.Win.ToolTipImage.Default, "Re-Use Purchase Orders", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("By checking this box you can use your own order number on Invoices, Sales and Purc" & _
                        "hase Orders", Infragistics.Win.ToolTipImage.Default, "Use My Own Order Numbers", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("If there are multiple orders from a customer this will combine all the items into" & _
                        " a single order", Infragistics.Win.ToolTipImage.Default, "Consolidate Orders", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("If there are multiple orders from a customer this will combine all the items into" & _
                        " a single order", Infragistics.Win.ToolTipImage.Default, "Consolidate Orders", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Use to set the Details text in the global section of an Invoice or Sales Order", Infragistics.Win.ToolTipImage.Default, "Global Details", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo16 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Checking this box will stop order importer from updating the status of fetched ord" & _
                        "ers.", Infragistics.Win.ToolTipImage.Default, "Disable Fetch Notifications", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo17 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("By checking this box all interaction with Sage will be simulated", Infragistics.Win.ToolTipImage.Default, "Simulate Save To Sage", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo18 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("By checking this box you can use your own order number on Invoices, Sales and Purc" & _
                        "hase Orders", Infragistics.Win.ToolTipImage.Default, "Use My Own Order Numbers", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo19 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("You can specify a carriage global tax code to use on invoice and sales orders", Infragistics.Win.ToolTipImage.Default, "Carriage Nominal Code", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("You can specify a global nominal code to use on invoice and sales orders", Infragistics.Win.ToolTipImage.Default, "Global Nominal Code", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo21 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This will force the use of this nominal code for all orders overriding all other " & _
                        "settings", Infragistics.Win.ToolTipImage.Default, "Always Use This Value", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo22 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("You can specify a nominal code to use for new products and invoice/sales order li" & _
                        "ne items", Infragistics.Win.ToolTipImage.Default, "Products Nominal Code", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo23 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This will force the use of this nominal code for all order items overriding all ot" & _
                        "her settings", Infragistics.Win.ToolTipImage.Default, "Always Use This Value", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo24 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("You can specify a carriage nominal code to use on invoice and sales orders", Infragistics.Win.ToolTipImage.Default, "Carriage Nominal Code", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo25 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Use to set the payment reference field on an Invoice or Sales Order.", Infragistics.Win.ToolTipImage.Default, "Payment Ref", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo26 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("If all your imported orders are posted to the same bank account you can specify t" & _
                        "he 4 digit bank account number here", Infragistics.Win.ToolTipImage.Default, "Bank Account", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo27 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("This will force the use of this bank account for all orders overriding all other " & _
                        "settings", Infragistics.Win.ToolTipImage.Default, "Always Use This Value", Infragistics.Win.DefaultableBoolean.[Default])
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand53 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SoiModules", -1)
        Dim UltraGridColumn731 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SoiModule")
        Dim UltraGridColumn732 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModuleName")
        Dim UltraGridColumn733 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SoiModules_Fields")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand54 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SoiModules_Fields", 0)
        Dim UltraGridColumn734 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn735 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name")
        Dim UltraGridColumn736 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim UltraGridColumn737 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SoiModule")
        Dim UltraGridColumn738 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageVersion")
        Dim UltraGridColumn739 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxLength")
        Dim UltraGridColumn740 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DataType")
        Dim UltraGridColumn741 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportRequired")
        Dim UltraGridColumn742 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Required")
        Dim UltraGridColumn743 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CanFormat")
        Dim UltraGridColumn744 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numeric")
        Dim UltraGridColumn745 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsCustomField")
        Dim UltraGridColumn746 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DefaultValue", 0)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab29 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab30 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab31 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab32 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraGridBand56 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CustomerMatchFields", -1)
        Dim UltraGridColumn1903 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomFieldID")
        Dim UltraGridColumn1904 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("JobID")
        Dim UltraGridColumn1905 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImportField", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn1906 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SageField")
        Dim UltraGridBand48 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand55 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Fields", -1)
        Dim UltraGridColumn792 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FieldName")
        Dim UltraGridColumn793 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Section")
        Dim UltraGridColumn794 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DisplayText")
        Dim UltraGridColumn797 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsCustomField")
        Dim UltraTab33 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab34 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab35 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab36 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab37 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LblCustomFieldWarning = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGridCustomers = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGridOrders = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGridOrderItems = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGridProducts = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraCheckEditor3 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraNumericEditor2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraNumericEditor1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.LstSavedOrderStorageAction = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraCheckEditor2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label6 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox8 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CheckBox7 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CheckBox3 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraCheckEditor4 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CheckBox10 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CheckBox2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CheckBox1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GrpPOPOptions = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ChkSyncSOPAndPOP = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ChkAutoCreatePOP = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ChkReUsePOP = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraCheckEditor5 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraCheckEditor1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CheckBox9 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label4 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CheckBox8 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ChkSimulate = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ChkUseMyOwnOrderNumbers = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label5 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.PanelGlobeNomCode = New System.Windows.Forms.Panel()
        Me.TextBox7 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CheckBox5 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label33 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label26 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CheckBox4 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label27 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GrpPayment = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label3 = New Infragistics.Win.Misc.UltraLabel()
        Me.TextBox2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TextBox5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label31 = New Infragistics.Win.Misc.UltraLabel()
        Me.CheckBox6 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.RadPaymentTypes = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GridCustomerSoiFields = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SoiFieldList1 = New LansaRix.SOIFieldList()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabControlCustomFields = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PanelCustomerMatchFields = New System.Windows.Forms.Panel()
        Me.UltraGridCustomerMatchRules = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button3 = New Infragistics.Win.Misc.UltraButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.UltraGridCSVSourceFields = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ChkFirstRowIsFieldNames = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UltraDropDown1 = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.AppFieldPicker = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.BtnCloseFile = New Infragistics.Win.Misc.UltraButton()
        Me.BtnResetCsvMapping = New Infragistics.Win.Misc.UltraButton()
        Me.BtnOpenCsvFile = New Infragistics.Win.Misc.UltraButton()
        Me.OK_Button = New Infragistics.Win.Misc.UltraButton()
        Me.Cancel_Button = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TabPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGrid3 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New Infragistics.Win.Misc.UltraButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.BsDefaultValues = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraNumericEditor3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New LansaRix.DataDataSet()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerMatchFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl8.SuspendLayout()
        CType(Me.UltraGridCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl9.SuspendLayout()
        CType(Me.UltraGridOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl10.SuspendLayout()
        CType(Me.UltraGridOrderItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.UltraGridProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.UltraCheckEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraNumericEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstSavedOrderStorageAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UltraCheckEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UltraCheckEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpPOPOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpPOPOptions.SuspendLayout()
        CType(Me.ChkSyncSOPAndPOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAutoCreatePOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkReUsePOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.UltraCheckEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCheckEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSimulate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkUseMyOwnOrderNumbers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGlobeNomCode.SuspendLayout()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpPayment.SuspendLayout()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPaymentTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.GridCustomerSoiFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoiFieldList1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTabControlCustomFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControlCustomFields.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.PanelCustomerMatchFields.SuspendLayout()
        CType(Me.UltraGridCustomerMatchRules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.UltraGridCSVSourceFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.ChkFirstRowIsFieldNames, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.UltraDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppFieldPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BsDefaultValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerMatchFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.LblCustomFieldWarning)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraGridCustomers)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(756, 454)
        '
        'LblCustomFieldWarning
        '
        Me.LblCustomFieldWarning.BackColorInternal = System.Drawing.Color.Transparent
        Me.LblCustomFieldWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCustomFieldWarning.Location = New System.Drawing.Point(120, 87)
        Me.LblCustomFieldWarning.Name = "LblCustomFieldWarning"
        Me.LblCustomFieldWarning.Size = New System.Drawing.Size(419, 97)
        Me.LblCustomFieldWarning.TabIndex = 9
        Me.LblCustomFieldWarning.Text = resources.GetString("LblCustomFieldWarning.Text")
        '
        'UltraGridCustomers
        '
        Me.UltraGridCustomers.DataSource = Me.CustomerBindingSource
        Me.UltraGridCustomers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn691.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn691.Header.VisiblePosition = 0
        UltraGridColumn691.Hidden = True
        UltraGridColumn692.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn692.Header.Caption = "Sage Field"
        UltraGridColumn692.Header.VisiblePosition = 4
        UltraGridColumn692.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(554, 20)
        UltraGridColumn692.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn693.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn693.Header.Caption = "Import Field"
        UltraGridColumn693.Header.VisiblePosition = 3
        UltraGridColumn693.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(153, 20)
        UltraGridColumn694.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn694.Header.VisiblePosition = 2
        UltraGridColumn694.Hidden = True
        UltraGridColumn695.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn695.Header.VisiblePosition = 1
        UltraGridColumn695.Hidden = True
        UltraGridColumn696.Header.VisiblePosition = 5
        UltraGridColumn696.Hidden = True
        UltraGridBand49.Columns.AddRange(New Object() {UltraGridColumn691, UltraGridColumn692, UltraGridColumn693, UltraGridColumn694, UltraGridColumn695, UltraGridColumn696})
        UltraGridBand49.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraGridCustomers.DisplayLayout.BandsSerializer.Add(UltraGridBand49)
        Me.UltraGridCustomers.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGridCustomers.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGridCustomers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGridCustomers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridCustomers.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridCustomers.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGridCustomers.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGridCustomers.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGridCustomers.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGridCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGridCustomers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGridCustomers.Location = New System.Drawing.Point(0, 0)
        Me.UltraGridCustomers.Name = "UltraGridCustomers"
        Me.UltraGridCustomers.Size = New System.Drawing.Size(756, 454)
        Me.UltraGridCustomers.TabIndex = 3
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGridOrders)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(756, 454)
        '
        'UltraGridOrders
        '
        Me.UltraGridOrders.DataSource = Me.OrdersBindingSource
        UltraGridColumn701.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn701.Header.VisiblePosition = 0
        UltraGridColumn701.Hidden = True
        UltraGridColumn702.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn702.Header.Caption = "Sage Field"
        UltraGridColumn702.Header.VisiblePosition = 4
        UltraGridColumn702.MinWidth = 200
        UltraGridColumn702.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(442, 20)
        UltraGridColumn702.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn703.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn703.Header.Caption = "Import Field"
        UltraGridColumn703.Header.VisiblePosition = 3
        UltraGridColumn703.MinWidth = 200
        UltraGridColumn703.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(153, 20)
        UltraGridColumn704.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn704.Header.VisiblePosition = 2
        UltraGridColumn704.Hidden = True
        UltraGridColumn705.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn705.Header.VisiblePosition = 1
        UltraGridColumn705.Hidden = True
        UltraGridColumn706.Header.Caption = "Cascade To POP"
        UltraGridColumn706.Header.VisiblePosition = 5
        UltraGridBand50.Columns.AddRange(New Object() {UltraGridColumn701, UltraGridColumn702, UltraGridColumn703, UltraGridColumn704, UltraGridColumn705, UltraGridColumn706})
        UltraGridBand50.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraGridOrders.DisplayLayout.BandsSerializer.Add(UltraGridBand50)
        Me.UltraGridOrders.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGridOrders.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGridOrders.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGridOrders.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridOrders.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridOrders.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGridOrders.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGridOrders.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGridOrders.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGridOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGridOrders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGridOrders.Location = New System.Drawing.Point(0, 0)
        Me.UltraGridOrders.Name = "UltraGridOrders"
        Me.UltraGridOrders.Size = New System.Drawing.Size(756, 454)
        Me.UltraGridOrders.TabIndex = 3
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.UltraGridOrderItems)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(756, 454)
        '
        'UltraGridOrderItems
        '
        Me.UltraGridOrderItems.DataSource = Me.OrderItemsBindingSource
        UltraGridColumn711.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn711.Header.VisiblePosition = 0
        UltraGridColumn711.Hidden = True
        UltraGridColumn712.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn712.Header.Caption = "Sage Field"
        UltraGridColumn712.Header.VisiblePosition = 4
        UltraGridColumn712.MinWidth = 200
        UltraGridColumn712.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(460, 20)
        UltraGridColumn712.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn713.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn713.Header.Caption = "Import Field"
        UltraGridColumn713.Header.VisiblePosition = 3
        UltraGridColumn713.MinWidth = 200
        UltraGridColumn713.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(153, 20)
        UltraGridColumn714.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn714.Header.VisiblePosition = 2
        UltraGridColumn714.Hidden = True
        UltraGridColumn715.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn715.Header.VisiblePosition = 1
        UltraGridColumn715.Hidden = True
        UltraGridColumn716.Header.Caption = "Cascade To POP"
        UltraGridColumn716.Header.VisiblePosition = 5
        UltraGridBand51.Columns.AddRange(New Object() {UltraGridColumn711, UltraGridColumn712, UltraGridColumn713, UltraGridColumn714, UltraGridColumn715, UltraGridColumn716})
        UltraGridBand51.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraGridOrderItems.DisplayLayout.BandsSerializer.Add(UltraGridBand51)
        Me.UltraGridOrderItems.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGridOrderItems.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGridOrderItems.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGridOrderItems.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridOrderItems.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridOrderItems.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGridOrderItems.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGridOrderItems.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGridOrderItems.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGridOrderItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGridOrderItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGridOrderItems.Location = New System.Drawing.Point(0, 0)
        Me.UltraGridOrderItems.Name = "UltraGridOrderItems"
        Me.UltraGridOrderItems.Size = New System.Drawing.Size(756, 454)
        Me.UltraGridOrderItems.TabIndex = 3
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.UltraGridProducts)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(756, 454)
        '
        'UltraGridProducts
        '
        Me.UltraGridProducts.DataSource = Me.ProductsBindingSource
        UltraGridColumn721.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn721.Header.VisiblePosition = 0
        UltraGridColumn721.Hidden = True
        UltraGridColumn722.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn722.Header.Caption = "Sage Field"
        UltraGridColumn722.Header.VisiblePosition = 4
        UltraGridColumn722.MinWidth = 200
        UltraGridColumn722.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(460, 20)
        UltraGridColumn722.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn723.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn723.Header.Caption = "Import Field"
        UltraGridColumn723.Header.VisiblePosition = 3
        UltraGridColumn723.MinWidth = 200
        UltraGridColumn723.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(153, 20)
        UltraGridColumn724.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn724.Header.VisiblePosition = 2
        UltraGridColumn724.Hidden = True
        UltraGridColumn725.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn725.Header.VisiblePosition = 1
        UltraGridColumn725.Hidden = True
        UltraGridColumn726.Header.Caption = "Cascade To POP"
        UltraGridColumn726.Header.VisiblePosition = 5
        UltraGridColumn726.Hidden = True
        UltraGridBand52.Columns.AddRange(New Object() {UltraGridColumn721, UltraGridColumn722, UltraGridColumn723, UltraGridColumn724, UltraGridColumn725, UltraGridColumn726})
        UltraGridBand52.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraGridProducts.DisplayLayout.BandsSerializer.Add(UltraGridBand52)
        Me.UltraGridProducts.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGridProducts.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGridProducts.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGridProducts.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridProducts.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridProducts.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGridProducts.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGridProducts.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGridProducts.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGridProducts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGridProducts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGridProducts.Location = New System.Drawing.Point(0, 0)
        Me.UltraGridProducts.Name = "UltraGridProducts"
        Me.UltraGridProducts.Size = New System.Drawing.Size(756, 454)
        Me.UltraGridProducts.TabIndex = 4
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GrpPOPOptions)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GrpPayment)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(770, 490)
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraGroupBox2.Controls.Add(Me.UltraCheckEditor3)
        Me.UltraGroupBox2.Controls.Add(Me.UltraNumericEditor2)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(387, 399)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(367, 80)
        Me.UltraGroupBox2.TabIndex = 30
        Me.UltraGroupBox2.Text = "Database Options"
        '
        'UltraCheckEditor3
        '
        Me.UltraCheckEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "DbIgnoreFlagField", True))
        Me.UltraCheckEditor3.Location = New System.Drawing.Point(119, 53)
        Me.UltraCheckEditor3.Name = "UltraCheckEditor3"
        Me.UltraCheckEditor3.Size = New System.Drawing.Size(122, 17)
        Me.UltraCheckEditor3.TabIndex = 33
        Me.UltraCheckEditor3.Text = "Ignore Flag Field"
        UltraToolTipInfo1.ToolTipText = "This can be used to populate any missing details on a line item in an Invoice, Sal" & _
            "es Order or Purchase Order from the associated product record in sage"
        UltraToolTipInfo1.ToolTipTitle = "Get Missing data from Sage"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraCheckEditor3, UltraToolTipInfo1)
        '
        'UltraNumericEditor2
        '
        Me.UltraNumericEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "DbCommandTimeOut", True))
        Me.UltraNumericEditor2.Location = New System.Drawing.Point(119, 26)
        Me.UltraNumericEditor2.MaskInput = "nnnnnnnnn"
        Me.UltraNumericEditor2.MinValue = 0
        Me.UltraNumericEditor2.Name = "UltraNumericEditor2"
        Me.UltraNumericEditor2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor2.Size = New System.Drawing.Size(72, 21)
        Me.UltraNumericEditor2.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.UltraNumericEditor2.TabIndex = 32
        '
        'UltraLabel5
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance1
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel5.Location = New System.Drawing.Point(197, 30)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(48, 14)
        Me.UltraLabel5.TabIndex = 31
        Me.UltraLabel5.Text = "Seconds"
        '
        'UltraLabel4
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance4
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel4.Location = New System.Drawing.Point(13, 30)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 14)
        Me.UltraLabel4.TabIndex = 30
        Me.UltraLabel4.Text = "Command Timeout"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraGroupBox1.Controls.Add(Me.UltraNumericEditor1)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.LstSavedOrderStorageAction)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(14, 399)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(367, 80)
        Me.UltraGroupBox1.TabIndex = 29
        Me.UltraGroupBox1.Text = "Saved Orders"
        '
        'UltraNumericEditor1
        '
        Me.UltraNumericEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "SavedOrderStorageDays", True))
        Me.UltraNumericEditor1.Location = New System.Drawing.Point(96, 45)
        Me.UltraNumericEditor1.MaskInput = "nnnnnnnnn"
        Me.UltraNumericEditor1.MinValue = 0
        Me.UltraNumericEditor1.Name = "UltraNumericEditor1"
        Me.UltraNumericEditor1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor1.Size = New System.Drawing.Size(100, 21)
        Me.UltraNumericEditor1.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.UltraNumericEditor1.TabIndex = 26
        '
        'UltraLabel3
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance2
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel3.Location = New System.Drawing.Point(202, 49)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(30, 14)
        Me.UltraLabel3.TabIndex = 25
        Me.UltraLabel3.Text = "Days"
        '
        'UltraLabel2
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance3
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel2.Location = New System.Drawing.Point(39, 23)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(51, 14)
        Me.UltraLabel2.TabIndex = 23
        Me.UltraLabel2.Text = "Keep For"
        '
        'LstSavedOrderStorageAction
        '
        Me.LstSavedOrderStorageAction.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "SavedOrderStorageAction", True))
        Me.LstSavedOrderStorageAction.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem4.DataValue = "1"
        ValueListItem4.DisplayText = "Permanently"
        ValueListItem5.DataValue = "2"
        ValueListItem5.DisplayText = "User Defined"
        ValueListItem6.DataValue = "3"
        ValueListItem6.DisplayText = "Dont Keep"
        Me.LstSavedOrderStorageAction.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem5, ValueListItem6})
        Me.LstSavedOrderStorageAction.Location = New System.Drawing.Point(96, 19)
        Me.LstSavedOrderStorageAction.Name = "LstSavedOrderStorageAction"
        Me.LstSavedOrderStorageAction.Size = New System.Drawing.Size(251, 21)
        Me.LstSavedOrderStorageAction.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColorInternal = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.UltraCheckEditor2)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Location = New System.Drawing.Point(387, 253)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(367, 140)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.Text = "Products"
        '
        'UltraCheckEditor2
        '
        Me.UltraCheckEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "TransSkipZeroPricedItems", True))
        Me.UltraCheckEditor2.Location = New System.Drawing.Point(20, 94)
        Me.UltraCheckEditor2.Name = "UltraCheckEditor2"
        Me.UltraCheckEditor2.Size = New System.Drawing.Size(327, 17)
        Me.UltraCheckEditor2.TabIndex = 29
        Me.UltraCheckEditor2.Text = "Skip Zero Priced Items when posting transactions"
        UltraToolTipInfo2.ToolTipText = "This can be used to populate any missing details on a line item in an Invoice, Sal" & _
            "es Order or Purchase Order from the associated product record in sage"
        UltraToolTipInfo2.ToolTipTitle = "Get Missing data from Sage"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraCheckEditor2, UltraToolTipInfo2)
        '
        'Label6
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.Label6.Appearance = Appearance6
        Me.Label6.AutoSize = True
        Me.Label6.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(16, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 14)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Sage Supplier Acc"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SageSupplierAcc", True))
        Me.TextBox8.Location = New System.Drawing.Point(118, 67)
        Me.TextBox8.MaxLength = 30
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(126, 21)
        Me.TextBox8.TabIndex = 23
        UltraToolTipInfo3.ToolTipText = "Default Supplier Account"
        UltraToolTipInfo3.ToolTipTitle = "Supplier Account"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox8, UltraToolTipInfo3)
        '
        'CheckBox7
        '
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ManageStock", True))
        Me.CheckBox7.Location = New System.Drawing.Point(20, 42)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(128, 17)
        Me.CheckBox7.TabIndex = 28
        Me.CheckBox7.Text = "Manage Stock"
        UltraToolTipInfo4.ToolTipText = "Check this box if you want Order Importer to manage stock levels in sage."
        UltraToolTipInfo4.ToolTipTitle = "Manage Stock"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox7, UltraToolTipInfo4)
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "GetMissingProductDataFromSage", True))
        Me.CheckBox3.Location = New System.Drawing.Point(20, 19)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(188, 17)
        Me.CheckBox3.TabIndex = 27
        Me.CheckBox3.Text = "Get Missing data from Sage"
        UltraToolTipInfo5.ToolTipText = "This can be used to populate any missing details on a line item in an Invoice, Sal" & _
            "es Order or Purchase Order from the associated product record in sage"
        UltraToolTipInfo5.ToolTipTitle = "Get Missing data from Sage"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox3, UltraToolTipInfo5)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColorInternal = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.UltraCheckEditor4)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 299)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(367, 94)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.Text = "Customer / Supplier"
        '
        'UltraCheckEditor4
        '
        Me.UltraCheckEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "IgnoreAccountOnHold", True))
        Me.UltraCheckEditor4.Location = New System.Drawing.Point(213, 19)
        Me.UltraCheckEditor4.Name = "UltraCheckEditor4"
        Me.UltraCheckEditor4.Size = New System.Drawing.Size(141, 17)
        Me.UltraCheckEditor4.TabIndex = 29
        Me.UltraCheckEditor4.Text = "Ignore On Hold Status"
        UltraToolTipInfo6.ToolTipText = "You can pre-set the terms agreed for new customers and suppliers created by Order" & _
            " Importer"
        UltraToolTipInfo6.ToolTipTitle = "Terms Agreed"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraCheckEditor4, UltraToolTipInfo6)
        '
        'CheckBox10
        '
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "UseSagePricelists", True))
        Me.CheckBox10.Location = New System.Drawing.Point(20, 65)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(195, 17)
        Me.CheckBox10.TabIndex = 28
        Me.CheckBox10.Text = "Use Sage Price Lists"
        UltraToolTipInfo7.ToolTipText = "Check this to check the Sage price lists for special customer prices and price lis" & _
            "ts for each customer."
        UltraToolTipInfo7.ToolTipTitle = "Use Sage Pricelists"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox10, UltraToolTipInfo7)
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "GetMissingCustomerDataFromSage", True))
        Me.CheckBox2.Location = New System.Drawing.Point(20, 42)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(227, 17)
        Me.CheckBox2.TabIndex = 27
        Me.CheckBox2.Text = "Get Missing data from Sage"
        UltraToolTipInfo8.ToolTipText = "This can be used to pull any missing address details in your import data from the" & _
            " associated sage account"
        UltraToolTipInfo8.ToolTipTitle = "Get Missing data from Sage"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox2, UltraToolTipInfo8)
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "TermsAgreed", True))
        Me.CheckBox1.Location = New System.Drawing.Point(20, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(163, 17)
        Me.CheckBox1.TabIndex = 26
        Me.CheckBox1.Text = "Terms Agreed"
        UltraToolTipInfo9.ToolTipText = "You can pre-set the terms agreed for new customers and suppliers created by Order" & _
            " Importer"
        UltraToolTipInfo9.ToolTipTitle = "Terms Agreed"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox1, UltraToolTipInfo9)
        '
        'GrpPOPOptions
        '
        Me.GrpPOPOptions.BackColorInternal = System.Drawing.Color.Transparent
        Me.GrpPOPOptions.Controls.Add(Me.ChkSyncSOPAndPOP)
        Me.GrpPOPOptions.Controls.Add(Me.ChkAutoCreatePOP)
        Me.GrpPOPOptions.Controls.Add(Me.ChkReUsePOP)
        Me.GrpPOPOptions.Location = New System.Drawing.Point(387, 157)
        Me.GrpPOPOptions.Name = "GrpPOPOptions"
        Me.GrpPOPOptions.Size = New System.Drawing.Size(367, 91)
        Me.GrpPOPOptions.TabIndex = 25
        Me.GrpPOPOptions.Text = "Purchase Orders"
        '
        'ChkSyncSOPAndPOP
        '
        Me.ChkSyncSOPAndPOP.BackColor = System.Drawing.Color.Transparent
        Me.ChkSyncSOPAndPOP.BackColorInternal = System.Drawing.Color.Transparent
        Me.ChkSyncSOPAndPOP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "SyncSopAndPop", True))
        Me.ChkSyncSOPAndPOP.Enabled = False
        Me.ChkSyncSOPAndPOP.Location = New System.Drawing.Point(20, 66)
        Me.ChkSyncSOPAndPOP.Name = "ChkSyncSOPAndPOP"
        Me.ChkSyncSOPAndPOP.Size = New System.Drawing.Size(213, 17)
        Me.ChkSyncSOPAndPOP.TabIndex = 6
        Me.ChkSyncSOPAndPOP.Text = "Sync Order Number With SOP"
        '
        'ChkAutoCreatePOP
        '
        Me.ChkAutoCreatePOP.BackColor = System.Drawing.Color.Transparent
        Me.ChkAutoCreatePOP.BackColorInternal = System.Drawing.Color.Transparent
        Me.ChkAutoCreatePOP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "AutoCreatePOP", True))
        Me.ChkAutoCreatePOP.Location = New System.Drawing.Point(20, 20)
        Me.ChkAutoCreatePOP.Name = "ChkAutoCreatePOP"
        Me.ChkAutoCreatePOP.Size = New System.Drawing.Size(196, 17)
        Me.ChkAutoCreatePOP.TabIndex = 4
        Me.ChkAutoCreatePOP.Text = "Generate Purchase Orders"
        UltraToolTipInfo10.ToolTipText = "This will create purchase orders based on the contents of each order"
        UltraToolTipInfo10.ToolTipTitle = "Generate Purchase Orders"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.ChkAutoCreatePOP, UltraToolTipInfo10)
        '
        'ChkReUsePOP
        '
        Me.ChkReUsePOP.BackColor = System.Drawing.Color.Transparent
        Me.ChkReUsePOP.BackColorInternal = System.Drawing.Color.Transparent
        Me.ChkReUsePOP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ReUsePOP", True))
        Me.ChkReUsePOP.Enabled = False
        Me.ChkReUsePOP.Location = New System.Drawing.Point(20, 43)
        Me.ChkReUsePOP.Name = "ChkReUsePOP"
        Me.ChkReUsePOP.Size = New System.Drawing.Size(188, 17)
        Me.ChkReUsePOP.TabIndex = 5
        Me.ChkReUsePOP.Text = "Re-Use Purchase Orders"
        UltraToolTipInfo11.ToolTipText = "This option will force the application to re-use existing purchase orders that h" & _
            "ave not been set as ""On Order"" or completed."
        UltraToolTipInfo11.ToolTipTitle = "Re-Use Purchase Orders"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.ChkReUsePOP, UltraToolTipInfo11)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColorInternal = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.UltraNumericEditor3)
        Me.GroupBox3.Controls.Add(Me.UltraLabel6)
        Me.GroupBox3.Controls.Add(Me.UltraLabel7)
        Me.GroupBox3.Controls.Add(Me.UltraCheckEditor5)
        Me.GroupBox3.Controls.Add(Me.UltraCheckEditor1)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.ChkSimulate)
        Me.GroupBox3.Controls.Add(Me.ChkUseMyOwnOrderNumbers)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(367, 161)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.Text = "General"
        '
        'UltraCheckEditor5
        '
        Me.UltraCheckEditor5.AutoSize = True
        Me.UltraCheckEditor5.BackColor = System.Drawing.Color.Transparent
        Me.UltraCheckEditor5.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraCheckEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "EnableLogging", True))
        Me.UltraCheckEditor5.Location = New System.Drawing.Point(12, 68)
        Me.UltraCheckEditor5.Name = "UltraCheckEditor5"
        Me.UltraCheckEditor5.Size = New System.Drawing.Size(100, 17)
        Me.UltraCheckEditor5.TabIndex = 26
        Me.UltraCheckEditor5.Text = "Enable Logging"
        UltraToolTipInfo12.ToolTipText = "By checking this box you can use your own order number on Invoices, Sales and Pur" & _
            "chase Orders"
        UltraToolTipInfo12.ToolTipTitle = "Use My Own Order Numbers"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraCheckEditor5, UltraToolTipInfo12)
        '
        'UltraCheckEditor1
        '
        Me.UltraCheckEditor1.AutoSize = True
        Me.UltraCheckEditor1.BackColor = System.Drawing.Color.Transparent
        Me.UltraCheckEditor1.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraCheckEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "CreateProject", True))
        Me.UltraCheckEditor1.Location = New System.Drawing.Point(192, 68)
        Me.UltraCheckEditor1.Name = "UltraCheckEditor1"
        Me.UltraCheckEditor1.Size = New System.Drawing.Size(93, 17)
        Me.UltraCheckEditor1.TabIndex = 25
        Me.UltraCheckEditor1.Text = "Create Project"
        UltraToolTipInfo13.ToolTipText = "If there are multiple orders from a customer this will combine all the items into" & _
            " a single order"
        UltraToolTipInfo13.ToolTipTitle = "Consolidate Orders"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraCheckEditor1, UltraToolTipInfo13)
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox9.BackColorInternal = System.Drawing.Color.Transparent
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ConsolidateOrders", True))
        Me.CheckBox9.Location = New System.Drawing.Point(192, 45)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox9.TabIndex = 24
        Me.CheckBox9.Text = "Consolidate Orders"
        UltraToolTipInfo14.ToolTipText = "If there are multiple orders from a customer this will combine all the items into" & _
            " a single order"
        UltraToolTipInfo14.ToolTipTitle = "Consolidate Orders"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox9, UltraToolTipInfo14)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(20, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 14)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Global Details"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "GlobalDetails", True))
        Me.TextBox4.Location = New System.Drawing.Point(95, 100)
        Me.TextBox4.MaxLength = 60
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(252, 21)
        Me.TextBox4.TabIndex = 22
        UltraToolTipInfo15.ToolTipText = "Use to set the Details text in the global section of an Invoice or Sales Order"
        UltraToolTipInfo15.ToolTipTitle = "Global Details"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox4, UltraToolTipInfo15)
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox8.BackColorInternal = System.Drawing.Color.Transparent
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "DisableFetchNotifications", True))
        Me.CheckBox8.Location = New System.Drawing.Point(12, 22)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox8.TabIndex = 5
        Me.CheckBox8.Text = "Disable Fetch Notifications"
        UltraToolTipInfo16.ToolTipText = "Checking this box will stop order importer from updating the status of fetched ord" & _
            "ers."
        UltraToolTipInfo16.ToolTipTitle = "Disable Fetch Notifications"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox8, UltraToolTipInfo16)
        '
        'ChkSimulate
        '
        Me.ChkSimulate.AutoSize = True
        Me.ChkSimulate.BackColor = System.Drawing.Color.Transparent
        Me.ChkSimulate.BackColorInternal = System.Drawing.Color.Transparent
        Me.ChkSimulate.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "SimulateSaveToSage", True))
        Me.ChkSimulate.Location = New System.Drawing.Point(192, 22)
        Me.ChkSimulate.Name = "ChkSimulate"
        Me.ChkSimulate.Size = New System.Drawing.Size(140, 17)
        Me.ChkSimulate.TabIndex = 21
        Me.ChkSimulate.Text = "Simulate Save To Sage"
        UltraToolTipInfo17.ToolTipText = "By checking this box all interaction with Sage will be simulated"
        UltraToolTipInfo17.ToolTipTitle = "Simulate Save To Sage"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.ChkSimulate, UltraToolTipInfo17)
        '
        'ChkUseMyOwnOrderNumbers
        '
        Me.ChkUseMyOwnOrderNumbers.AutoSize = True
        Me.ChkUseMyOwnOrderNumbers.BackColor = System.Drawing.Color.Transparent
        Me.ChkUseMyOwnOrderNumbers.BackColorInternal = System.Drawing.Color.Transparent
        Me.ChkUseMyOwnOrderNumbers.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "UseMyOwnOrderNumbers", True))
        Me.ChkUseMyOwnOrderNumbers.Location = New System.Drawing.Point(12, 45)
        Me.ChkUseMyOwnOrderNumbers.Name = "ChkUseMyOwnOrderNumbers"
        Me.ChkUseMyOwnOrderNumbers.Size = New System.Drawing.Size(167, 17)
        Me.ChkUseMyOwnOrderNumbers.TabIndex = 2
        Me.ChkUseMyOwnOrderNumbers.Text = "Use My Own Order Numbers"
        UltraToolTipInfo18.ToolTipText = "By checking this box you can use your own order number on Invoices, Sales and Pur" & _
            "chase Orders"
        UltraToolTipInfo18.ToolTipTitle = "Use My Own Order Numbers"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.ChkUseMyOwnOrderNumbers, UltraToolTipInfo18)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColorInternal = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.PanelGlobeNomCode)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(387, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(367, 138)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.Text = "Codes"
        '
        'Label5
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.Label5.Appearance = Appearance5
        Me.Label5.AutoSize = True
        Me.Label5.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(49, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 14)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Global Tax Code"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "GlobalTaxCode", True))
        Me.TextBox6.Location = New System.Drawing.Point(144, 103)
        Me.TextBox6.MaxLength = 4
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(73, 21)
        Me.TextBox6.TabIndex = 28
        UltraToolTipInfo19.ToolTipText = "You can specify a carriage global tax code to use on invoice and sales orders"
        UltraToolTipInfo19.ToolTipTitle = "Carriage Nominal Code"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox6, UltraToolTipInfo19)
        '
        'PanelGlobeNomCode
        '
        Me.PanelGlobeNomCode.BackColor = System.Drawing.Color.Transparent
        Me.PanelGlobeNomCode.Controls.Add(Me.TextBox7)
        Me.PanelGlobeNomCode.Controls.Add(Me.CheckBox5)
        Me.PanelGlobeNomCode.Controls.Add(Me.Label33)
        Me.PanelGlobeNomCode.Location = New System.Drawing.Point(6, 50)
        Me.PanelGlobeNomCode.Name = "PanelGlobeNomCode"
        Me.PanelGlobeNomCode.Size = New System.Drawing.Size(355, 24)
        Me.PanelGlobeNomCode.TabIndex = 26
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "GlobalNominalCode", True))
        Me.TextBox7.Location = New System.Drawing.Point(138, 2)
        Me.TextBox7.MaxLength = 8
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(73, 21)
        Me.TextBox7.TabIndex = 5
        UltraToolTipInfo20.ToolTipText = "You can specify a global nominal code to use on invoice and sales orders"
        UltraToolTipInfo20.ToolTipTitle = "Global Nominal Code"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox7, UltraToolTipInfo20)
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox5.BackColorInternal = System.Drawing.Color.Transparent
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "AlwaysUseFormGlobalNominalCode", True))
        Me.CheckBox5.Location = New System.Drawing.Point(218, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(137, 19)
        Me.CheckBox5.TabIndex = 17
        Me.CheckBox5.Text = "Always Use This Value"
        UltraToolTipInfo21.ToolTipText = "This will force the use of this nominal code for all orders overriding all other " & _
            "settings"
        UltraToolTipInfo21.ToolTipTitle = "Always Use This Value"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox5, UltraToolTipInfo21)
        '
        'Label33
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.Label33.Appearance = Appearance7
        Me.Label33.AutoSize = True
        Me.Label33.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(20, 4)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 14)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Global Nominal Code"
        '
        'Label26
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.Label26.Appearance = Appearance8
        Me.Label26.AutoSize = True
        Me.Label26.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(14, 29)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(124, 14)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Products Nominal Code"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "ProductNominalCode", True))
        Me.TextBox1.Location = New System.Drawing.Point(144, 26)
        Me.TextBox1.MaxLength = 8
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(73, 21)
        Me.TextBox1.TabIndex = 5
        UltraToolTipInfo22.ToolTipText = "You can specify a nominal code to use for new products and invoice/sales order li" & _
            "ne items"
        UltraToolTipInfo22.ToolTipTitle = "Products Nominal Code"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox1, UltraToolTipInfo22)
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.BackColorInternal = System.Drawing.Color.Transparent
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "AlwaysUseFormProductNominalCode", True))
        Me.CheckBox4.Location = New System.Drawing.Point(223, 29)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(138, 18)
        Me.CheckBox4.TabIndex = 16
        Me.CheckBox4.Text = "Always Use This Value"
        UltraToolTipInfo23.ToolTipText = "This will force the use of this nominal code for all order items overriding all ot" & _
            "her settings"
        UltraToolTipInfo23.ToolTipTitle = "Always Use This Value"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox4, UltraToolTipInfo23)
        '
        'Label27
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.Label27.Appearance = Appearance9
        Me.Label27.AutoSize = True
        Me.Label27.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(16, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(122, 14)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Carriage Nominal Code"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "CarriageNominalCode", True))
        Me.TextBox3.Location = New System.Drawing.Point(144, 78)
        Me.TextBox3.MaxLength = 8
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(73, 21)
        Me.TextBox3.TabIndex = 9
        UltraToolTipInfo24.ToolTipText = "You can specify a carriage nominal code to use on invoice and sales orders"
        UltraToolTipInfo24.ToolTipTitle = "Carriage Nominal Code"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox3, UltraToolTipInfo24)
        '
        'GrpPayment
        '
        Me.GrpPayment.BackColorInternal = System.Drawing.Color.Transparent
        Me.GrpPayment.Controls.Add(Me.Label3)
        Me.GrpPayment.Controls.Add(Me.TextBox2)
        Me.GrpPayment.Controls.Add(Me.TextBox5)
        Me.GrpPayment.Controls.Add(Me.Label31)
        Me.GrpPayment.Controls.Add(Me.CheckBox6)
        Me.GrpPayment.Controls.Add(Me.RadPaymentTypes)
        Me.GrpPayment.Location = New System.Drawing.Point(14, 180)
        Me.GrpPayment.Name = "GrpPayment"
        Me.GrpPayment.Size = New System.Drawing.Size(367, 113)
        Me.GrpPayment.TabIndex = 22
        Me.GrpPayment.Text = "Payment Options"
        '
        'Label3
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.Label3.Appearance = Appearance10
        Me.Label3.AutoSize = True
        Me.Label3.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(20, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 14)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Payment Ref"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "PaymentRef", True))
        Me.TextBox2.Location = New System.Drawing.Point(95, 20)
        Me.TextBox2.MaxLength = 8
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(252, 21)
        Me.TextBox2.TabIndex = 21
        UltraToolTipInfo25.ToolTipText = "Use to set the payment reference field on an Invoice or Sales Order."
        UltraToolTipInfo25.ToolTipTitle = "Payment Ref"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox2, UltraToolTipInfo25)
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "BankAccount", True))
        Me.TextBox5.Location = New System.Drawing.Point(95, 46)
        Me.TextBox5.MaxLength = 4
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(112, 21)
        Me.TextBox5.TabIndex = 18
        UltraToolTipInfo26.ToolTipText = "If all your imported orders are posted to the same bank account you can specify t" & _
            "he 4 digit bank account number here"
        UltraToolTipInfo26.ToolTipTitle = "Bank Account"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.TextBox5, UltraToolTipInfo26)
        '
        'Label31
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.Label31.Appearance = Appearance11
        Me.Label31.AutoSize = True
        Me.Label31.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(16, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 14)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "Bank Account"
        '
        'CheckBox6
        '
        Me.CheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox6.BackColorInternal = System.Drawing.Color.Transparent
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "AlwaysUseFormBankAccount", True))
        Me.CheckBox6.Location = New System.Drawing.Point(213, 49)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox6.TabIndex = 18
        Me.CheckBox6.Text = "Always Use This Value"
        UltraToolTipInfo27.ToolTipText = "This will force the use of this bank account for all orders overriding all other " & _
            "settings"
        UltraToolTipInfo27.ToolTipTitle = "Always Use This Value"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.CheckBox6, UltraToolTipInfo27)
        '
        'RadPaymentTypes
        '
        Me.RadPaymentTypes.BackColor = System.Drawing.Color.Transparent
        Me.RadPaymentTypes.BackColorInternal = System.Drawing.Color.Transparent
        Me.RadPaymentTypes.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.RadPaymentTypes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "PaymentType", True))
        ValueListItem7.DataValue = "4"
        ValueListItem7.DisplayText = "Post As Payment On Account (SA)"
        ValueListItem8.DataValue = "3"
        ValueListItem8.DisplayText = "Allocate Payment To Invoice (SR)"
        Me.RadPaymentTypes.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8})
        Me.RadPaymentTypes.ItemSpacingVertical = 4
        Me.RadPaymentTypes.Location = New System.Drawing.Point(95, 72)
        Me.RadPaymentTypes.Name = "RadPaymentTypes"
        Me.RadPaymentTypes.Size = New System.Drawing.Size(230, 37)
        Me.RadPaymentTypes.TabIndex = 20
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.GridCustomerSoiFields)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(770, 490)
        '
        'GridCustomerSoiFields
        '
        Me.GridCustomerSoiFields.DataMember = "SoiModules"
        Me.GridCustomerSoiFields.DataSource = Me.SoiFieldList1
        Appearance16.BackColor = System.Drawing.Color.White
        Me.GridCustomerSoiFields.DisplayLayout.Appearance = Appearance16
        Me.GridCustomerSoiFields.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand53.ColHeadersVisible = False
        UltraGridColumn731.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn731.Header.VisiblePosition = 1
        UltraGridColumn731.Hidden = True
        UltraGridColumn732.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn732.Header.VisiblePosition = 0
        UltraGridColumn733.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn733.Header.VisiblePosition = 2
        UltraGridBand53.Columns.AddRange(New Object() {UltraGridColumn731, UltraGridColumn732, UltraGridColumn733})
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand53.Override.ActiveCellAppearance = Appearance12
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand53.Override.ActiveRowAppearance = Appearance13
        UltraGridBand53.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.SizeInPoints = 10.0!
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        UltraGridBand53.Override.CellAppearance = Appearance14
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Transparent
        UltraGridBand53.Override.RowAppearance = Appearance15
        UltraGridColumn734.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn734.Header.VisiblePosition = 0
        UltraGridColumn734.Hidden = True
        UltraGridColumn735.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn735.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn735.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn735.Header.Caption = " Importer Field"
        UltraGridColumn735.Header.VisiblePosition = 1
        UltraGridColumn736.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn736.Header.VisiblePosition = 2
        UltraGridColumn737.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn737.Header.VisiblePosition = 3
        UltraGridColumn737.Hidden = True
        UltraGridColumn738.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn738.Header.VisiblePosition = 4
        UltraGridColumn738.Hidden = True
        UltraGridColumn739.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn739.Header.VisiblePosition = 5
        UltraGridColumn739.Hidden = True
        UltraGridColumn740.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn740.Header.VisiblePosition = 6
        UltraGridColumn740.Hidden = True
        UltraGridColumn741.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn741.Header.VisiblePosition = 7
        UltraGridColumn741.Hidden = True
        UltraGridColumn742.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn742.Header.VisiblePosition = 8
        UltraGridColumn742.Hidden = True
        UltraGridColumn743.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn743.Header.VisiblePosition = 9
        UltraGridColumn743.Hidden = True
        UltraGridColumn744.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn744.Header.VisiblePosition = 10
        UltraGridColumn744.Hidden = True
        UltraGridColumn745.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn745.Header.VisiblePosition = 11
        UltraGridColumn745.Hidden = True
        UltraGridColumn746.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn746.Header.Caption = " Default Value"
        UltraGridColumn746.Header.VisiblePosition = 12
        UltraGridBand54.Columns.AddRange(New Object() {UltraGridColumn734, UltraGridColumn735, UltraGridColumn736, UltraGridColumn737, UltraGridColumn738, UltraGridColumn739, UltraGridColumn740, UltraGridColumn741, UltraGridColumn742, UltraGridColumn743, UltraGridColumn744, UltraGridColumn745, UltraGridColumn746})
        Me.GridCustomerSoiFields.DisplayLayout.BandsSerializer.Add(UltraGridBand53)
        Me.GridCustomerSoiFields.DisplayLayout.BandsSerializer.Add(UltraGridBand54)
        Me.GridCustomerSoiFields.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCustomerSoiFields.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCustomerSoiFields.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCustomerSoiFields.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridCustomerSoiFields.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCustomerSoiFields.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Appearance17.TextVAlignAsString = "Middle"
        Me.GridCustomerSoiFields.DisplayLayout.Override.CellAppearance = Appearance17
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.GridCustomerSoiFields.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.GridCustomerSoiFields.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Me.GridCustomerSoiFields.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCustomerSoiFields.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridCustomerSoiFields.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridCustomerSoiFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCustomerSoiFields.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridCustomerSoiFields.Location = New System.Drawing.Point(0, 0)
        Me.GridCustomerSoiFields.Name = "GridCustomerSoiFields"
        Me.GridCustomerSoiFields.Size = New System.Drawing.Size(770, 490)
        Me.GridCustomerSoiFields.TabIndex = 21
        Me.GridCustomerSoiFields.Text = "UltraGrid1"
        '
        'SoiFieldList1
        '
        Me.SoiFieldList1.DataSetName = "SOIFieldList"
        Me.SoiFieldList1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTabControlCustomFields)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(770, 490)
        '
        'UltraTabControlCustomFields
        '
        Me.UltraTabControlCustomFields.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.UltraTabControlCustomFields.Controls.Add(Me.UltraTabPageControl8)
        Me.UltraTabControlCustomFields.Controls.Add(Me.UltraTabPageControl9)
        Me.UltraTabControlCustomFields.Controls.Add(Me.UltraTabPageControl10)
        Me.UltraTabControlCustomFields.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControlCustomFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControlCustomFields.Location = New System.Drawing.Point(5, 5)
        Me.UltraTabControlCustomFields.Name = "UltraTabControlCustomFields"
        Me.UltraTabControlCustomFields.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.UltraTabControlCustomFields.Size = New System.Drawing.Size(760, 480)
        Me.UltraTabControlCustomFields.TabIndex = 0
        UltraTab29.TabPage = Me.UltraTabPageControl8
        UltraTab29.Text = "Customer / Supplier"
        UltraTab30.TabPage = Me.UltraTabPageControl9
        UltraTab30.Text = "Orders"
        UltraTab31.TabPage = Me.UltraTabPageControl10
        UltraTab31.Text = "Order Items"
        UltraTab32.TabPage = Me.UltraTabPageControl6
        UltraTab32.Text = "Products"
        Me.UltraTabControlCustomFields.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab29, UltraTab30, UltraTab31, UltraTab32})
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(756, 454)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.PanelCustomerMatchFields)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(770, 490)
        '
        'PanelCustomerMatchFields
        '
        Me.PanelCustomerMatchFields.BackColor = System.Drawing.Color.Transparent
        Me.PanelCustomerMatchFields.Controls.Add(Me.UltraGridCustomerMatchRules)
        Me.PanelCustomerMatchFields.Controls.Add(Me.Panel4)
        Me.PanelCustomerMatchFields.Controls.Add(Me.Panel3)
        Me.PanelCustomerMatchFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCustomerMatchFields.Location = New System.Drawing.Point(5, 5)
        Me.PanelCustomerMatchFields.Name = "PanelCustomerMatchFields"
        Me.PanelCustomerMatchFields.Size = New System.Drawing.Size(760, 480)
        Me.PanelCustomerMatchFields.TabIndex = 18
        '
        'UltraGridCustomerMatchRules
        '
        Me.UltraGridCustomerMatchRules.DataSource = Me.CustomerMatchFieldsBindingSource
        Me.UltraGridCustomerMatchRules.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1903.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn1903.Header.VisiblePosition = 0
        UltraGridColumn1903.Hidden = True
        UltraGridColumn1904.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn1904.Header.VisiblePosition = 1
        UltraGridColumn1904.Hidden = True
        UltraGridColumn1905.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn1905.Header.Caption = "Import Field"
        UltraGridColumn1905.Header.VisiblePosition = 2
        UltraGridColumn1905.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(132, 20)
        UltraGridColumn1905.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn1906.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn1906.Header.Caption = "Sage Field"
        UltraGridColumn1906.Header.VisiblePosition = 3
        UltraGridColumn1906.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(302, 20)
        UltraGridColumn1906.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridBand56.Columns.AddRange(New Object() {UltraGridColumn1903, UltraGridColumn1904, UltraGridColumn1905, UltraGridColumn1906})
        UltraGridBand56.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraGridCustomerMatchRules.DisplayLayout.BandsSerializer.Add(UltraGridBand56)
        Me.UltraGridCustomerMatchRules.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGridCustomerMatchRules.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGridCustomerMatchRules.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGridCustomerMatchRules.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridCustomerMatchRules.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGridCustomerMatchRules.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGridCustomerMatchRules.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGridCustomerMatchRules.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGridCustomerMatchRules.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGridCustomerMatchRules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGridCustomerMatchRules.Location = New System.Drawing.Point(0, 109)
        Me.UltraGridCustomerMatchRules.Name = "UltraGridCustomerMatchRules"
        Me.UltraGridCustomerMatchRules.Size = New System.Drawing.Size(760, 341)
        Me.UltraGridCustomerMatchRules.TabIndex = 14
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 450)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(760, 30)
        Me.Panel4.TabIndex = 16
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(644, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 24)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Restore Default"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(760, 109)
        Me.Panel3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(516, 85)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColorInternal = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(466, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Changing from the default method of customer/supplier detection will affect perfor" & _
            "mance."
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Panel5)
        Me.UltraTabPageControl4.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(770, 490)
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel5.Size = New System.Drawing.Size(770, 452)
        Me.Panel5.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Controls.Add(Me.UltraGridCSVSourceFields)
        Me.Panel8.Controls.Add(Me.UltraLabel1)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel8.Size = New System.Drawing.Size(768, 450)
        Me.Panel8.TabIndex = 17
        '
        'UltraGridCSVSourceFields
        '
        UltraGridBand48.GroupHeadersVisible = False
        Me.UltraGridCSVSourceFields.DisplayLayout.BandsSerializer.Add(UltraGridBand48)
        Me.UltraGridCSVSourceFields.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGridCSVSourceFields.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.UltraGridCSVSourceFields.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGridCSVSourceFields.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGridCSVSourceFields.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGridCSVSourceFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGridCSVSourceFields.Location = New System.Drawing.Point(1, 28)
        Me.UltraGridCSVSourceFields.Name = "UltraGridCSVSourceFields"
        Me.UltraGridCSVSourceFields.Size = New System.Drawing.Size(766, 395)
        Me.UltraGridCSVSourceFields.TabIndex = 4
        '
        'UltraLabel1
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance19
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(1, 1)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(766, 27)
        Me.UltraLabel1.TabIndex = 16
        Me.UltraLabel1.Text = " Import Data"
        Me.UltraLabel1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.ChkFirstRowIsFieldNames)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(1, 423)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(766, 26)
        Me.Panel9.TabIndex = 5
        '
        'ChkFirstRowIsFieldNames
        '
        Me.ChkFirstRowIsFieldNames.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "CsvHasHeaders", True))
        Me.ChkFirstRowIsFieldNames.Location = New System.Drawing.Point(8, 6)
        Me.ChkFirstRowIsFieldNames.Name = "ChkFirstRowIsFieldNames"
        Me.ChkFirstRowIsFieldNames.Size = New System.Drawing.Size(235, 17)
        Me.ChkFirstRowIsFieldNames.TabIndex = 0
        Me.ChkFirstRowIsFieldNames.Text = "First Row Contains Field Names"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UltraDropDown1)
        Me.Panel2.Controls.Add(Me.BtnCloseFile)
        Me.Panel2.Controls.Add(Me.BtnResetCsvMapping)
        Me.Panel2.Controls.Add(Me.BtnOpenCsvFile)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 452)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(770, 38)
        Me.Panel2.TabIndex = 7
        '
        'UltraDropDown1
        '
        Me.UltraDropDown1.DataMember = "Fields"
        Me.UltraDropDown1.DataSource = Me.AppFieldPicker
        Me.UltraDropDown1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridBand55.ColHeadersVisible = False
        UltraGridColumn792.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn792.Header.VisiblePosition = 0
        UltraGridColumn792.Hidden = True
        UltraGridColumn792.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn792.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn792.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(289, 0)
        UltraGridColumn792.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn792.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn793.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn793.Header.VisiblePosition = 1
        UltraGridColumn793.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn793.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn793.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(118, 0)
        UltraGridColumn793.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn793.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn794.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn794.Header.Caption = "SOI Field"
        UltraGridColumn794.Header.VisiblePosition = 2
        UltraGridColumn794.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn794.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn794.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn794.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn797.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn797.Header.VisiblePosition = 3
        UltraGridColumn797.Hidden = True
        UltraGridBand55.Columns.AddRange(New Object() {UltraGridColumn792, UltraGridColumn793, UltraGridColumn794, UltraGridColumn797})
        UltraGridBand55.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.UltraDropDown1.DisplayLayout.BandsSerializer.Add(UltraGridBand55)
        Me.UltraDropDown1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraDropDown1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraDropDown1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraDropDown1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraDropDown1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraDropDown1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraDropDown1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraDropDown1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraDropDown1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.UltraDropDown1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraDropDown1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraDropDown1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraDropDown1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraDropDown1.DisplayMember = "DisplayText"
        Me.UltraDropDown1.DropDownWidth = 300
        Me.UltraDropDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraDropDown1.Location = New System.Drawing.Point(365, 8)
        Me.UltraDropDown1.Name = "UltraDropDown1"
        Me.UltraDropDown1.Size = New System.Drawing.Size(241, 23)
        Me.UltraDropDown1.TabIndex = 3
        Me.UltraDropDown1.Text = "UltraDropDown1"
        Me.UltraDropDown1.ValueMember = "FieldName"
        Me.UltraDropDown1.Visible = False
        '
        'AppFieldPicker
        '
        Me.AppFieldPicker.DataSetName = "NewDataSet"
        Me.AppFieldPicker.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn3, Me.DataColumn2, Me.DataColumn4})
        Me.DataTable1.TableName = "Fields"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "FieldName"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Section"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "DisplayText"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "IsCustomField"
        Me.DataColumn4.DataType = GetType(Boolean)
        Me.DataColumn4.DefaultValue = False
        '
        'BtnCloseFile
        '
        Me.BtnCloseFile.Location = New System.Drawing.Point(157, 8)
        Me.BtnCloseFile.Name = "BtnCloseFile"
        Me.BtnCloseFile.Size = New System.Drawing.Size(88, 23)
        Me.BtnCloseFile.TabIndex = 8
        Me.BtnCloseFile.Text = "Close File"
        '
        'BtnResetCsvMapping
        '
        Me.BtnResetCsvMapping.Location = New System.Drawing.Point(251, 8)
        Me.BtnResetCsvMapping.Name = "BtnResetCsvMapping"
        Me.BtnResetCsvMapping.Size = New System.Drawing.Size(88, 23)
        Me.BtnResetCsvMapping.TabIndex = 7
        Me.BtnResetCsvMapping.Text = "Reset"
        '
        'BtnOpenCsvFile
        '
        Me.BtnOpenCsvFile.Location = New System.Drawing.Point(10, 8)
        Me.BtnOpenCsvFile.Name = "BtnOpenCsvFile"
        Me.BtnOpenCsvFile.Size = New System.Drawing.Size(141, 23)
        Me.BtnOpenCsvFile.TabIndex = 3
        Me.BtnOpenCsvFile.Text = "Open CSV/Excel File"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(626, 6)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(699, 6)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(5, 5)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(774, 516)
        Me.UltraTabControl1.TabIndex = 24
        UltraTab33.TabPage = Me.UltraTabPageControl1
        UltraTab33.Text = "General"
        UltraTab34.Key = "DefaultValues"
        UltraTab34.TabPage = Me.UltraTabPageControl5
        UltraTab34.Text = "Default Values"
        UltraTab35.Key = "CustomFields"
        UltraTab35.TabPage = Me.UltraTabPageControl2
        UltraTab35.Text = "Custom Fields"
        UltraTab36.Key = "CustomerMatchRules"
        UltraTab36.TabPage = Me.UltraTabPageControl3
        UltraTab36.Text = "Customer / Supplier Match Rules"
        UltraTab37.Key = "CsvMapping"
        UltraTab37.TabPage = Me.UltraTabPageControl4
        UltraTab37.Text = "CSV/Excel Options"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab33, UltraTab34, UltraTab35, UltraTab36, UltraTab37})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(770, 490)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.UltraGrid1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage4.Size = New System.Drawing.Size(521, 259)
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.CustomerBindingSource
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance20
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.SystemColors.Highlight
        Appearance26.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Appearance41.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance41
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance30.BackColor = System.Drawing.SystemColors.Control
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance30
        Appearance31.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance27
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(10, 10)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(501, 239)
        Me.UltraGrid1.TabIndex = 3
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.UltraGrid2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage5.Size = New System.Drawing.Size(521, 259)
        '
        'UltraGrid2
        '
        Me.UltraGrid2.DataSource = Me.OrdersBindingSource
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid2.DisplayLayout.Appearance = Appearance29
        Me.UltraGrid2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.UltraGrid2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid2.DisplayLayout.GroupByBox.Appearance = Appearance32
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.UltraGrid2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance34.BackColor2 = System.Drawing.SystemColors.Control
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid2.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
        Me.UltraGrid2.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid2.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.SystemColors.Highlight
        Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid2.DisplayLayout.Override.ActiveRowAppearance = Appearance36
        Me.UltraGrid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGrid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid2.DisplayLayout.Override.CardAreaAppearance = Appearance37
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Appearance38.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraGrid2.DisplayLayout.Override.CellAppearance = Appearance38
        Me.UltraGrid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid2.DisplayLayout.Override.CellPadding = 0
        Appearance42.BackColor = System.Drawing.SystemColors.Control
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid2.DisplayLayout.Override.GroupByRowAppearance = Appearance42
        Appearance43.TextHAlignAsString = "Left"
        Me.UltraGrid2.DisplayLayout.Override.HeaderAppearance = Appearance43
        Me.UltraGrid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid2.DisplayLayout.Override.RowAppearance = Appearance44
        Me.UltraGrid2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.UltraGrid2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid2.Location = New System.Drawing.Point(10, 10)
        Me.UltraGrid2.Name = "UltraGrid2"
        Me.UltraGrid2.Size = New System.Drawing.Size(501, 239)
        Me.UltraGrid2.TabIndex = 3
        Me.UltraGrid2.Text = "UltraGrid1"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.UltraGrid3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage6.Size = New System.Drawing.Size(521, 259)
        '
        'UltraGrid3
        '
        Me.UltraGrid3.DataSource = Me.OrderItemsBindingSource
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid3.DisplayLayout.Appearance = Appearance46
        Me.UltraGrid3.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.UltraGrid3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance47.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid3.DisplayLayout.GroupByBox.Appearance = Appearance47
        Appearance48.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid3.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance48
        Me.UltraGrid3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance49.BackColor2 = System.Drawing.SystemColors.Control
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid3.DisplayLayout.GroupByBox.PromptAppearance = Appearance49
        Me.UltraGrid3.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid3.DisplayLayout.MaxRowScrollRegions = 1
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid3.DisplayLayout.Override.ActiveCellAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.SystemColors.Highlight
        Appearance51.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid3.DisplayLayout.Override.ActiveRowAppearance = Appearance51
        Me.UltraGrid3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.UltraGrid3.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid3.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid3.DisplayLayout.Override.CardAreaAppearance = Appearance52
        Appearance53.BorderColor = System.Drawing.Color.Silver
        Appearance53.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraGrid3.DisplayLayout.Override.CellAppearance = Appearance53
        Me.UltraGrid3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid3.DisplayLayout.Override.CellPadding = 0
        Appearance54.BackColor = System.Drawing.SystemColors.Control
        Appearance54.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance54.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid3.DisplayLayout.Override.GroupByRowAppearance = Appearance54
        Appearance55.TextHAlignAsString = "Left"
        Me.UltraGrid3.DisplayLayout.Override.HeaderAppearance = Appearance55
        Me.UltraGrid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid3.DisplayLayout.Override.RowAppearance = Appearance56
        Me.UltraGrid3.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance57
        Me.UltraGrid3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid3.Location = New System.Drawing.Point(10, 10)
        Me.UltraGrid3.Name = "UltraGrid3"
        Me.UltraGrid3.Size = New System.Drawing.Size(501, 239)
        Me.UltraGrid3.TabIndex = 3
        Me.UltraGrid3.Text = "UltraGrid1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Controls.Add(Me.Cancel_Button)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(5, 521)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(774, 37)
        Me.Panel1.TabIndex = 25
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Help"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.AutoPopDelay = 0
        Me.UltraToolTipManager1.ContainingControl = Me
        Me.UltraToolTipManager1.ToolTipImage = Infragistics.Win.ToolTipImage.Warning
        '
        'BsDefaultValues
        '
        Me.BsDefaultValues.DataMember = "DefaultValues"
        '
        'UltraNumericEditor3
        '
        Me.UltraNumericEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "HttpReadTimeout", True))
        Me.UltraNumericEditor3.Location = New System.Drawing.Point(132, 128)
        Me.UltraNumericEditor3.MaskInput = "nnnnnnnnn"
        Me.UltraNumericEditor3.MinValue = 0
        Me.UltraNumericEditor3.Name = "UltraNumericEditor3"
        Me.UltraNumericEditor3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor3.Size = New System.Drawing.Size(72, 21)
        Me.UltraNumericEditor3.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.UltraNumericEditor3.TabIndex = 35
        '
        'UltraLabel6
        '
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance39
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel6.Location = New System.Drawing.Point(210, 132)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(48, 14)
        Me.UltraLabel6.TabIndex = 34
        Me.UltraLabel6.Text = "Seconds"
        '
        'UltraLabel7
        '
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance40
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraLabel7.Location = New System.Drawing.Point(18, 131)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(108, 14)
        Me.UltraLabel7.TabIndex = 33
        Me.UltraLabel7.Text = "HTTP Read Timeout"
        '
        'JobsBindingSource
        '
        Me.JobsBindingSource.DataMember = "Jobs"
        Me.JobsBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "CustomFields"
        Me.CustomerBindingSource.DataSource = Me.DataDataSet
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "CustomFields"
        Me.OrdersBindingSource.DataSource = Me.DataDataSet
        '
        'OrderItemsBindingSource
        '
        Me.OrderItemsBindingSource.DataMember = "CustomFields"
        Me.OrderItemsBindingSource.DataSource = Me.DataDataSet
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "CustomFields"
        Me.ProductsBindingSource.DataSource = Me.DataDataSet
        '
        'CustomerMatchFieldsBindingSource
        '
        Me.CustomerMatchFieldsBindingSource.DataMember = "CustomerMatchFields"
        Me.CustomerMatchFieldsBindingSource.DataSource = Me.DataDataSet
        '
        'JobWizardAdvanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 558)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.Name = "JobWizardAdvanced"
        Me.Padding = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Job Wizard Advanced Options"
        Me.UltraTabPageControl8.ResumeLayout(False)
        CType(Me.UltraGridCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl9.ResumeLayout(False)
        CType(Me.UltraGridOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl10.ResumeLayout(False)
        CType(Me.UltraGridOrderItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        CType(Me.UltraGridProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.UltraCheckEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.UltraNumericEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstSavedOrderStorageAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.UltraCheckEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UltraCheckEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpPOPOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpPOPOptions.ResumeLayout(False)
        CType(Me.ChkSyncSOPAndPOP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAutoCreatePOP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkReUsePOP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.UltraCheckEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCheckEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSimulate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkUseMyOwnOrderNumbers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGlobeNomCode.ResumeLayout(False)
        Me.PanelGlobeNomCode.PerformLayout()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpPayment.ResumeLayout(False)
        Me.GrpPayment.PerformLayout()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPaymentTypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.GridCustomerSoiFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoiFieldList1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraTabControlCustomFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControlCustomFields.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.PanelCustomerMatchFields.ResumeLayout(False)
        CType(Me.UltraGridCustomerMatchRules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.UltraGridCSVSourceFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.ChkFirstRowIsFieldNames, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.UltraDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppFieldPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.BsDefaultValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerMatchFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
