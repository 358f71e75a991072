Partial Class JobWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Me.Wizard1 = New BrabeVia.Wizard.Wizard()
        Me.General = New BrabeVia.Wizard.WizardPage()
        Me.Header1 = New BrabeVia.Wizard.Header()
        Me.ImportSource = New BrabeVia.Wizard.WizardPage()
        Me.Header3 = New BrabeVia.Wizard.Header()
        Me.HTTP = New BrabeVia.Wizard.WizardPage()
        Me.Header4 = New BrabeVia.Wizard.Header()
        Me.FTP = New BrabeVia.Wizard.WizardPage()
        Me.Header11 = New BrabeVia.Wizard.Header()
        Me.SFTP = New BrabeVia.Wizard.WizardPage()
        Me.Header9 = New BrabeVia.Wizard.Header()
        Me.SQLServer = New BrabeVia.Wizard.WizardPage()
        Me.Header5 = New BrabeVia.Wizard.Header()
        Me.MySql = New BrabeVia.Wizard.WizardPage()
        Me.Header10 = New BrabeVia.Wizard.Header()
        Me.Access = New BrabeVia.Wizard.WizardPage()
        Me.Header7 = New BrabeVia.Wizard.Header()
        Me.FlatFiles = New BrabeVia.Wizard.WizardPage()
        Me.Header8 = New BrabeVia.Wizard.Header()
        Me.MyFavShop = New BrabeVia.Wizard.WizardPage()
        Me.Header13 = New BrabeVia.Wizard.Header()
        Me.WizardPage2 = New BrabeVia.Wizard.WizardPage()
        Me.Header2 = New BrabeVia.Wizard.Header()
        Me.Sage1 = New BrabeVia.Wizard.WizardPage()
        Me.Header6 = New BrabeVia.Wizard.Header()
        Me.Sage2 = New BrabeVia.Wizard.WizardPage()
        Me.Header12 = New BrabeVia.Wizard.Header()
        Me.GroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.JobName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ChkSaveToSageOnDownload = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraCheckEditor1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtImportSource = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GridImportSource = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.GroupBox5 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TxtImportURL = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox6 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TxtCallBackURL = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox7 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ChkUseHTTPAuthentication = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label3 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtHTTPUserName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtHTTPPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label26 = New Infragistics.Win.Misc.UltraLabel()
        Me.LstHTTPDataType = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GroupBox24 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label34 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtFTPServer = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label35 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtFTPUserName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label36 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtFTPPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label37 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtFTPPickupDir = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CheckBox3 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraCheckEditor2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GroupBox25 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ChkFTPArchiveFiles = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label38 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtFTPArchiveDir = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.SftpServer = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.SftpUser = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.SftpPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.SftpKeyFile = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor7 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraCheckEditor4 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox8 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label6 = New Infragistics.Win.Misc.UltraLabel()
        Me.SQLHost = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtSqlServerPort = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label7 = New Infragistics.Win.Misc.UltraLabel()
        Me.SQLDatabaseName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New Infragistics.Win.Misc.UltraLabel()
        Me.SQLUsername = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label10 = New Infragistics.Win.Misc.UltraLabel()
        Me.SQLPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox12 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Button1 = New Infragistics.Win.Misc.UltraButton()
        Me.Button10 = New Infragistics.Win.Misc.UltraButton()
        Me.Button12 = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox26 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label31 = New Infragistics.Win.Misc.UltraLabel()
        Me.MySqlHost = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtMySqlPort = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label33 = New Infragistics.Win.Misc.UltraLabel()
        Me.MySQLDatabaseName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label39 = New Infragistics.Win.Misc.UltraLabel()
        Me.MySQLUsername = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label40 = New Infragistics.Win.Misc.UltraLabel()
        Me.MySQLPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox22 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGrid3 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Button16 = New Infragistics.Win.Misc.UltraButton()
        Me.Button15 = New Infragistics.Win.Misc.UltraButton()
        Me.Button13 = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox15 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TxtAccessMdbPath = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox18 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label5 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtAccessPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox19 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Button8 = New Infragistics.Win.Misc.UltraButton()
        Me.Button9 = New Infragistics.Win.Misc.UltraButton()
        Me.Button11 = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TxtExcelDir = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox21 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.CheckBox1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.TxtArchiveExcel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraCheckEditor3 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox13 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label22 = New Infragistics.Win.Misc.UltraLabel()
        Me.LstCompanyNameFormat = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblCompanyNameSample = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox14 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label11 = New Infragistics.Win.Misc.UltraLabel()
        Me.LstAddressFormat = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.LblAddress1Sample = New Infragistics.Win.Misc.UltraLabel()
        Me.Label20 = New Infragistics.Win.Misc.UltraLabel()
        Me.ChkForceUpperPostCode = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GroupBox10 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.TxtTakenBy = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BtnAdvancedOptions = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox16 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.SagePath = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.LstSageCompanys = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.TxtSagePath = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Button5 = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label1 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtUserName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Button4 = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox11 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label12 = New Infragistics.Win.Misc.UltraLabel()
        Me.LstCustomerAssociationType = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label9 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtDefaultAccount = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox20 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label13 = New Infragistics.Win.Misc.UltraLabel()
        Me.ComboBox2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label14 = New Infragistics.Win.Misc.UltraLabel()
        Me.DrpInvoiceType = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GroupBox17 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ChkProductsMustExistInSage = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ChkAddProductsToSage = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ChkUseSageProductText = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.CheckBox2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.DataDataSet = New LansaRix.DataDataSet()
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FieldMappingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImportSources1 = New LansaRix.ImportSources()
        Me.BsImportSources = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSMisc = New System.Data.DataSet()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.BsInvoiceTypes = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraValidator1 = New Infragistics.Win.Misc.UltraValidator()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFieldMapDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OpenMDBDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialogExportFieldMap = New System.Windows.Forms.SaveFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Dim InvoiceTypes As System.Data.DataTable = New System.Data.DataTable("InvoiceTypes")
        Me.Wizard1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataDataSet
        '
        '
        'JobsBindingSource
        '
        Me.JobsBindingSource.DataSource = Me.DataDataSet.Jobs
        '
        'FieldMappingsBindingSource
        '
        Me.FieldMappingsBindingSource.DataSource = Me.DataDataSet.FieldMappings
        '
        'BsImportSources
        '
        Me.BsImportSources.DataMember = "ImportSources"
        Me.BsImportSources.DataSource = Me.ImportSources1
        '
        'DSMisc: the invoice types offered for each way of saving an order
        '
        Me.DataColumn1.ColumnName = "InsertAs"
        Me.DataColumn2.ColumnName = "Value"
        Me.DataColumn3.ColumnName = "Description"
        InvoiceTypes.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3})
        Me.DSMisc.DataSetName = "DSMisc"
        Me.DSMisc.Tables.Add(InvoiceTypes)
        Me.BsInvoiceTypes.DataMember = "InvoiceTypes"
        Me.BsInvoiceTypes.DataSource = Me.DSMisc
        '
        'Dialogs
        '
        Me.OpenFileDialog1.Filter = "Key files (*.ppk;*.pem;*.key)|*.ppk;*.pem;*.key|All files (*.*)|*.*"
        Me.OpenFieldMapDialog.Filter = "Field maps (*.xml)|*.xml"
        Me.OpenMDBDialog.Filter = "Access databases (*.mdb;*.accdb)|*.mdb;*.accdb"
        Me.SaveFileDialogExportFieldMap.Filter = "Field maps (*.xml)|*.xml"
        '
        'Wizard1
        '
        Me.Wizard1.Name = "Wizard1"
        Me.Wizard1.Pages.AddRange(New BrabeVia.Wizard.WizardPage() {Me.General, Me.ImportSource, Me.HTTP, Me.FTP, Me.SFTP, Me.SQLServer, Me.MySql, Me.Access, Me.FlatFiles, Me.MyFavShop, Me.WizardPage2, Me.Sage1, Me.Sage2})
        '
        'General
        '
        Me.General.Controls.Add(Me.Header1)
        Me.General.Controls.Add(Me.GroupBox4)
        Me.General.Controls.Add(Me.ChkSaveToSageOnDownload)
        Me.General.Controls.Add(Me.UltraCheckEditor1)
        Me.General.HelpTopic = "General.htm"
        Me.General.Name = "General"
        '
        'Header1
        '
        Me.Header1.Description = "Name the job and choose whether orders go into Sage as soon as they are downloaded."
        Me.Header1.Name = "Header1"
        Me.Header1.Title = "Job"
        '
        'ImportSource
        '
        Me.ImportSource.Controls.Add(Me.Header3)
        Me.ImportSource.Controls.Add(Me.UltraLabel1)
        Me.ImportSource.Controls.Add(Me.TxtImportSource)
        Me.ImportSource.Controls.Add(Me.GridImportSource)
        Me.ImportSource.HelpTopic = "ImportSource.htm"
        Me.ImportSource.Name = "ImportSource"
        '
        'Header3
        '
        Me.Header3.Description = "Choose where the orders for this job come from."
        Me.Header3.Name = "Header3"
        Me.Header3.Title = "Import Source"
        '
        'HTTP
        '
        Me.HTTP.Controls.Add(Me.Header4)
        Me.HTTP.Controls.Add(Me.GroupBox5)
        Me.HTTP.Controls.Add(Me.GroupBox6)
        Me.HTTP.Controls.Add(Me.GroupBox7)
        Me.HTTP.Controls.Add(Me.Label26)
        Me.HTTP.Controls.Add(Me.LstHTTPDataType)
        Me.HTTP.HelpTopic = "HTTP.htm"
        Me.HTTP.Name = "HTTP"
        '
        'Header4
        '
        Me.Header4.Description = "The address the orders are requested from, and the address told once they are downloaded."
        Me.Header4.Name = "Header4"
        Me.Header4.Title = "HTTP Request"
        '
        'FTP
        '
        Me.FTP.Controls.Add(Me.Header11)
        Me.FTP.Controls.Add(Me.GroupBox24)
        Me.FTP.Controls.Add(Me.GroupBox25)
        Me.FTP.HelpTopic = "FTP.htm"
        Me.FTP.Name = "FTP"
        '
        'Header11
        '
        Me.Header11.Description = "The FTP server and folder the order files are picked up from."
        Me.Header11.Name = "Header11"
        Me.Header11.Title = "FTP Server"
        '
        'SFTP
        '
        Me.SFTP.Controls.Add(Me.Header9)
        Me.SFTP.Controls.Add(Me.UltraGroupBox4)
        Me.SFTP.Controls.Add(Me.UltraGroupBox3)
        Me.SFTP.HelpTopic = "SFTP.htm"
        Me.SFTP.Name = "SFTP"
        '
        'Header9
        '
        Me.Header9.Description = "The SFTP server and folder the order files are picked up from."
        Me.Header9.Name = "Header9"
        Me.Header9.Title = "SFTP Server"
        '
        'SQLServer
        '
        Me.SQLServer.Controls.Add(Me.Header5)
        Me.SQLServer.Controls.Add(Me.GroupBox8)
        Me.SQLServer.Controls.Add(Me.GroupBox12)
        Me.SQLServer.HelpTopic = "SQLServer.htm"
        Me.SQLServer.Name = "SQLServer"
        '
        'Header5
        '
        Me.Header5.Description = "The SQL Server database the orders are read from, and how its fields map to the order."
        Me.Header5.Name = "Header5"
        Me.Header5.Title = "SQL Server Database"
        '
        'MySql
        '
        Me.MySql.Controls.Add(Me.Header10)
        Me.MySql.Controls.Add(Me.GroupBox26)
        Me.MySql.Controls.Add(Me.GroupBox22)
        Me.MySql.HelpTopic = "MySql.htm"
        Me.MySql.Name = "MySql"
        '
        'Header10
        '
        Me.Header10.Description = "The MySQL database the orders are read from, and how its fields map to the order."
        Me.Header10.Name = "Header10"
        Me.Header10.Title = "MySQL Database"
        '
        'Access
        '
        Me.Access.Controls.Add(Me.Header7)
        Me.Access.Controls.Add(Me.GroupBox15)
        Me.Access.Controls.Add(Me.GroupBox18)
        Me.Access.Controls.Add(Me.GroupBox19)
        Me.Access.HelpTopic = "Access.htm"
        Me.Access.Name = "Access"
        '
        'Header7
        '
        Me.Header7.Description = "The Access database file the orders are read from, and how its fields map to the order."
        Me.Header7.Name = "Header7"
        Me.Header7.Title = "Access Database"
        '
        'FlatFiles
        '
        Me.FlatFiles.Controls.Add(Me.Header8)
        Me.FlatFiles.Controls.Add(Me.GroupBox3)
        Me.FlatFiles.Controls.Add(Me.GroupBox21)
        Me.FlatFiles.HelpTopic = "FlatFiles.htm"
        Me.FlatFiles.Name = "FlatFiles"
        '
        'Header8
        '
        Me.Header8.Description = "The folder the order files (csv, excel, xml) are read from."
        Me.Header8.Name = "Header8"
        Me.Header8.Title = "Local File System"
        '
        'MyFavShop
        '
        Me.MyFavShop.Controls.Add(Me.Header13)
        Me.MyFavShop.Controls.Add(Me.UltraGroupBox1)
        Me.MyFavShop.Controls.Add(Me.UltraGroupBox2)
        Me.MyFavShop.HelpTopic = "MyFavShop.htm"
        Me.MyFavShop.Name = "MyFavShop"
        '
        'Header13
        '
        Me.Header13.Description = "The shop account the orders are downloaded from."
        Me.Header13.Name = "Header13"
        Me.Header13.Title = "MyFavShop"
        '
        'WizardPage2
        '
        Me.WizardPage2.Controls.Add(Me.Header2)
        Me.WizardPage2.Controls.Add(Me.GroupBox13)
        Me.WizardPage2.Controls.Add(Me.GroupBox14)
        Me.WizardPage2.Controls.Add(Me.GroupBox10)
        Me.WizardPage2.Controls.Add(Me.BtnAdvancedOptions)
        Me.WizardPage2.HelpTopic = "WizardPage2.htm"
        Me.WizardPage2.Name = "WizardPage2"
        '
        'Header2
        '
        Me.Header2.Description = "How names, addresses and post codes are written into Sage, and who the orders are taken by."
        Me.Header2.Name = "Header2"
        Me.Header2.Title = "Formatting"
        '
        'Sage1
        '
        Me.Sage1.Controls.Add(Me.Header6)
        Me.Sage1.Controls.Add(Me.GroupBox16)
        Me.Sage1.Controls.Add(Me.GroupBox1)
        Me.Sage1.Controls.Add(Me.GroupBox2)
        Me.Sage1.Controls.Add(Me.Button4)
        Me.Sage1.HelpTopic = "Sage1.htm"
        Me.Sage1.Name = "Sage1"
        '
        'Header6
        '
        Me.Header6.Description = "The Sage installation and company the orders are saved to."
        Me.Header6.Name = "Header6"
        Me.Header6.Title = "Sage Company"
        '
        'Sage2
        '
        Me.Sage2.Controls.Add(Me.Header12)
        Me.Sage2.Controls.Add(Me.GroupBox11)
        Me.Sage2.Controls.Add(Me.GroupBox20)
        Me.Sage2.Controls.Add(Me.GroupBox17)
        Me.Sage2.HelpTopic = "Sage2.htm"
        Me.Sage2.Name = "Sage2"
        '
        'Header12
        '
        Me.Header12.Description = "How customers are matched in Sage and what the orders are saved as."
        Me.Header12.Name = "Header12"
        Me.Header12.Title = "Sage Options"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.JobName)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(520, 56)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.Text = "Job Name"
        '
        'JobName
        '
        Me.JobName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "JobName", True))
        Me.JobName.Location = New System.Drawing.Point(12, 22)
        Me.JobName.Name = "JobName"
        Me.JobName.Size = New System.Drawing.Size(490, 21)
        Me.JobName.TabIndex = 1
        '
        'ChkSaveToSageOnDownload
        '
        Me.ChkSaveToSageOnDownload.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "SaveToSageOnDownload", True))
        Me.ChkSaveToSageOnDownload.Location = New System.Drawing.Point(24, 144)
        Me.ChkSaveToSageOnDownload.Name = "ChkSaveToSageOnDownload"
        Me.ChkSaveToSageOnDownload.Size = New System.Drawing.Size(400, 20)
        Me.ChkSaveToSageOnDownload.TabIndex = 2
        Me.ChkSaveToSageOnDownload.Text = "Save orders to Sage as soon as they are downloaded"
        '
        'UltraCheckEditor1
        '
        Me.UltraCheckEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "Enabled", True))
        Me.UltraCheckEditor1.Location = New System.Drawing.Point(24, 170)
        Me.UltraCheckEditor1.Name = "UltraCheckEditor1"
        Me.UltraCheckEditor1.Size = New System.Drawing.Size(400, 20)
        Me.UltraCheckEditor1.TabIndex = 3
        Me.UltraCheckEditor1.Text = "Job enabled"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 76)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 20)
        Me.UltraLabel1.TabIndex = 4
        Me.UltraLabel1.Text = "Import source:"
        '
        'TxtImportSource
        '
        Me.TxtImportSource.ReadOnly = True
        Me.TxtImportSource.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "ImportSource", True))
        Me.TxtImportSource.Location = New System.Drawing.Point(136, 74)
        Me.TxtImportSource.Name = "TxtImportSource"
        Me.TxtImportSource.Size = New System.Drawing.Size(396, 21)
        Me.TxtImportSource.TabIndex = 5
        '
        'GridImportSource
        '
        Me.GridImportSource.DataSource = Me.BsImportSources
        Me.GridImportSource.Location = New System.Drawing.Point(12, 104)
        Me.GridImportSource.Name = "GridImportSource"
        Me.GridImportSource.Size = New System.Drawing.Size(520, 220)
        Me.GridImportSource.TabIndex = 6
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TxtImportURL)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.Text = "Import URL"
        '
        'TxtImportURL
        '
        Me.TxtImportURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPImportURL", True))
        Me.TxtImportURL.Location = New System.Drawing.Point(12, 20)
        Me.TxtImportURL.Name = "TxtImportURL"
        Me.TxtImportURL.Size = New System.Drawing.Size(490, 21)
        Me.TxtImportURL.TabIndex = 8
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TxtCallBackURL)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.Text = "Call Back URL"
        '
        'TxtCallBackURL
        '
        Me.TxtCallBackURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPCallBackURL", True))
        Me.TxtCallBackURL.Location = New System.Drawing.Point(12, 20)
        Me.TxtCallBackURL.Name = "TxtCallBackURL"
        Me.TxtCallBackURL.Size = New System.Drawing.Size(490, 21)
        Me.TxtCallBackURL.TabIndex = 10
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ChkUseHTTPAuthentication)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.TxtHTTPUserName)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.TxtHTTPPassword)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 188)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(520, 100)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.Text = "Authentication"
        '
        'ChkUseHTTPAuthentication
        '
        Me.ChkUseHTTPAuthentication.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "HTTPUseAuthentication", True))
        Me.ChkUseHTTPAuthentication.Location = New System.Drawing.Point(12, 20)
        Me.ChkUseHTTPAuthentication.Name = "ChkUseHTTPAuthentication"
        Me.ChkUseHTTPAuthentication.Size = New System.Drawing.Size(300, 20)
        Me.ChkUseHTTPAuthentication.TabIndex = 12
        Me.ChkUseHTTPAuthentication.Text = "Use HTTP authentication"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "User Name"
        '
        'TxtHTTPUserName
        '
        Me.TxtHTTPUserName.Enabled = False
        Me.TxtHTTPUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPUserName", True))
        Me.TxtHTTPUserName.Location = New System.Drawing.Point(120, 44)
        Me.TxtHTTPUserName.Name = "TxtHTTPUserName"
        Me.TxtHTTPUserName.Size = New System.Drawing.Size(250, 21)
        Me.TxtHTTPUserName.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Password"
        '
        'TxtHTTPPassword
        '
        Me.TxtHTTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtHTTPPassword.Enabled = False
        Me.TxtHTTPPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPPassword", True))
        Me.TxtHTTPPassword.Location = New System.Drawing.Point(120, 70)
        Me.TxtHTTPPassword.Name = "TxtHTTPPassword"
        Me.TxtHTTPPassword.Size = New System.Drawing.Size(250, 21)
        Me.TxtHTTPPassword.TabIndex = 16
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(24, 298)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Data Type"
        '
        'LstHTTPDataType
        '
        Me.LstHTTPDataType.Items.Add("XML", "XML")
        Me.LstHTTPDataType.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "HTTPDataType", True))
        Me.LstHTTPDataType.Location = New System.Drawing.Point(132, 296)
        Me.LstHTTPDataType.Name = "LstHTTPDataType"
        Me.LstHTTPDataType.Size = New System.Drawing.Size(150, 21)
        Me.LstHTTPDataType.TabIndex = 18
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label34)
        Me.GroupBox24.Controls.Add(Me.TxtFTPServer)
        Me.GroupBox24.Controls.Add(Me.UltraLabel14)
        Me.GroupBox24.Controls.Add(Me.UltraTextEditor6)
        Me.GroupBox24.Controls.Add(Me.Label35)
        Me.GroupBox24.Controls.Add(Me.TxtFTPUserName)
        Me.GroupBox24.Controls.Add(Me.Label36)
        Me.GroupBox24.Controls.Add(Me.TxtFTPPassword)
        Me.GroupBox24.Controls.Add(Me.Label37)
        Me.GroupBox24.Controls.Add(Me.TxtFTPPickupDir)
        Me.GroupBox24.Controls.Add(Me.CheckBox3)
        Me.GroupBox24.Controls.Add(Me.UltraCheckEditor2)
        Me.GroupBox24.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(520, 180)
        Me.GroupBox24.TabIndex = 19
        Me.GroupBox24.Text = "FTP Server"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(12, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 20)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "Server"
        '
        'TxtFTPServer
        '
        Me.TxtFTPServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPServer", True))
        Me.TxtFTPServer.Location = New System.Drawing.Point(120, 20)
        Me.TxtFTPServer.Name = "TxtFTPServer"
        Me.TxtFTPServer.Size = New System.Drawing.Size(250, 21)
        Me.TxtFTPServer.TabIndex = 21
        '
        'UltraLabel14
        '
        Me.UltraLabel14.Location = New System.Drawing.Point(380, 22)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(40, 20)
        Me.UltraLabel14.TabIndex = 22
        Me.UltraLabel14.Text = "Port"
        '
        'UltraTextEditor6
        '
        Me.UltraTextEditor6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FtpPort", True))
        Me.UltraTextEditor6.Location = New System.Drawing.Point(424, 20)
        Me.UltraTextEditor6.Name = "UltraTextEditor6"
        Me.UltraTextEditor6.Size = New System.Drawing.Size(78, 21)
        Me.UltraTextEditor6.TabIndex = 23
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(12, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 20)
        Me.Label35.TabIndex = 24
        Me.Label35.Text = "User Name"
        '
        'TxtFTPUserName
        '
        Me.TxtFTPUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPUserName", True))
        Me.TxtFTPUserName.Location = New System.Drawing.Point(120, 46)
        Me.TxtFTPUserName.Name = "TxtFTPUserName"
        Me.TxtFTPUserName.Size = New System.Drawing.Size(250, 21)
        Me.TxtFTPUserName.TabIndex = 25
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(12, 74)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Password"
        '
        'TxtFTPPassword
        '
        Me.TxtFTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtFTPPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPPassword", True))
        Me.TxtFTPPassword.Location = New System.Drawing.Point(120, 72)
        Me.TxtFTPPassword.Name = "TxtFTPPassword"
        Me.TxtFTPPassword.Size = New System.Drawing.Size(250, 21)
        Me.TxtFTPPassword.TabIndex = 27
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(12, 100)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 20)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Pick up folder"
        '
        'TxtFTPPickupDir
        '
        Me.TxtFTPPickupDir.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPPickDir", True))
        Me.TxtFTPPickupDir.Location = New System.Drawing.Point(120, 98)
        Me.TxtFTPPickupDir.Name = "TxtFTPPickupDir"
        Me.TxtFTPPickupDir.Size = New System.Drawing.Size(382, 21)
        Me.TxtFTPPickupDir.TabIndex = 29
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "FTPPassive", True))
        Me.CheckBox3.Location = New System.Drawing.Point(120, 126)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(180, 20)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "Passive mode"
        '
        'UltraCheckEditor2
        '
        Me.UltraCheckEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "FtpsOverTls", True))
        Me.UltraCheckEditor2.Location = New System.Drawing.Point(300, 126)
        Me.UltraCheckEditor2.Name = "UltraCheckEditor2"
        Me.UltraCheckEditor2.Size = New System.Drawing.Size(200, 20)
        Me.UltraCheckEditor2.TabIndex = 31
        Me.UltraCheckEditor2.Text = "FTPS over TLS"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ChkFTPArchiveFiles)
        Me.GroupBox25.Controls.Add(Me.Label38)
        Me.GroupBox25.Controls.Add(Me.TxtFTPArchiveDir)
        Me.GroupBox25.Location = New System.Drawing.Point(12, 262)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(520, 76)
        Me.GroupBox25.TabIndex = 32
        Me.GroupBox25.Text = "Archive"
        '
        'ChkFTPArchiveFiles
        '
        Me.ChkFTPArchiveFiles.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "FTPArchiveFiles", True))
        Me.ChkFTPArchiveFiles.Location = New System.Drawing.Point(12, 20)
        Me.ChkFTPArchiveFiles.Name = "ChkFTPArchiveFiles"
        Me.ChkFTPArchiveFiles.Size = New System.Drawing.Size(300, 20)
        Me.ChkFTPArchiveFiles.TabIndex = 33
        Me.ChkFTPArchiveFiles.Text = "Move downloaded files to an archive folder"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(12, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 20)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "Archive folder"
        '
        'TxtFTPArchiveDir
        '
        Me.TxtFTPArchiveDir.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPArchiveDir", True))
        Me.TxtFTPArchiveDir.Location = New System.Drawing.Point(120, 44)
        Me.TxtFTPArchiveDir.Name = "TxtFTPArchiveDir"
        Me.TxtFTPArchiveDir.Size = New System.Drawing.Size(382, 21)
        Me.TxtFTPArchiveDir.TabIndex = 35
        '
        'UltraGroupBox4
        '
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox4.Controls.Add(Me.SftpServer)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox4.Controls.Add(Me.UltraTextEditor5)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox4.Controls.Add(Me.SftpUser)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox4.Controls.Add(Me.SftpPassword)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox4.Controls.Add(Me.SftpKeyFile)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox4.Controls.Add(Me.UltraTextEditor7)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel13)
        Me.UltraGroupBox4.Location = New System.Drawing.Point(12, 76)
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        Me.UltraGroupBox4.Size = New System.Drawing.Size(520, 180)
        Me.UltraGroupBox4.TabIndex = 36
        Me.UltraGroupBox4.Text = "SFTP Server"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(12, 22)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel7.TabIndex = 37
        Me.UltraLabel7.Text = "Server"
        '
        'SftpServer
        '
        Me.SftpServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPServer", True))
        Me.SftpServer.Location = New System.Drawing.Point(120, 20)
        Me.SftpServer.Name = "SftpServer"
        Me.SftpServer.Size = New System.Drawing.Size(250, 21)
        Me.SftpServer.TabIndex = 38
        '
        'UltraLabel12
        '
        Me.UltraLabel12.Location = New System.Drawing.Point(380, 22)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(40, 20)
        Me.UltraLabel12.TabIndex = 39
        Me.UltraLabel12.Text = "Port"
        '
        'UltraTextEditor5
        '
        Me.UltraTextEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SFtpPort", True))
        Me.UltraTextEditor5.Location = New System.Drawing.Point(424, 20)
        Me.UltraTextEditor5.Name = "UltraTextEditor5"
        Me.UltraTextEditor5.Size = New System.Drawing.Size(78, 21)
        Me.UltraTextEditor5.TabIndex = 40
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(12, 48)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel8.TabIndex = 41
        Me.UltraLabel8.Text = "User Name"
        '
        'SftpUser
        '
        Me.SftpUser.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPUserName", True))
        Me.SftpUser.Location = New System.Drawing.Point(120, 46)
        Me.SftpUser.Name = "SftpUser"
        Me.SftpUser.Size = New System.Drawing.Size(250, 21)
        Me.SftpUser.TabIndex = 42
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(12, 74)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel9.TabIndex = 43
        Me.UltraLabel9.Text = "Password"
        '
        'SftpPassword
        '
        Me.SftpPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SftpPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPPassword", True))
        Me.SftpPassword.Location = New System.Drawing.Point(120, 72)
        Me.SftpPassword.Name = "SftpPassword"
        Me.SftpPassword.Size = New System.Drawing.Size(250, 21)
        Me.SftpPassword.TabIndex = 44
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Location = New System.Drawing.Point(12, 100)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel11.TabIndex = 45
        Me.UltraLabel11.Text = "Key file"
        '
        'SftpKeyFile
        '
        EditorButton1.Key = "Select"
        EditorButton1.Text = "..."
        Me.SftpKeyFile.ButtonsRight.Add(EditorButton1)
        Me.SftpKeyFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SftpKeyFilePath", True))
        Me.SftpKeyFile.Location = New System.Drawing.Point(120, 98)
        Me.SftpKeyFile.Name = "SftpKeyFile"
        Me.SftpKeyFile.Size = New System.Drawing.Size(382, 21)
        Me.SftpKeyFile.TabIndex = 46
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(12, 126)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel10.TabIndex = 47
        Me.UltraLabel10.Text = "Pick up folder"
        '
        'UltraTextEditor7
        '
        Me.UltraTextEditor7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPPickDir", True))
        Me.UltraTextEditor7.Location = New System.Drawing.Point(120, 124)
        Me.UltraTextEditor7.Name = "UltraTextEditor7"
        Me.UltraTextEditor7.Size = New System.Drawing.Size(382, 21)
        Me.UltraTextEditor7.TabIndex = 48
        '
        'UltraLabel13
        '
        Me.UltraLabel13.Location = New System.Drawing.Point(120, 150)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(382, 20)
        Me.UltraLabel13.TabIndex = 49
        Me.UltraLabel13.Text = "Give either a password or a key file."
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.UltraCheckEditor4)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox3.Controls.Add(Me.UltraTextEditor4)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(12, 262)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(520, 76)
        Me.UltraGroupBox3.TabIndex = 50
        Me.UltraGroupBox3.Text = "Archive"
        '
        'UltraCheckEditor4
        '
        Me.UltraCheckEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "FTPArchiveFiles", True))
        Me.UltraCheckEditor4.Location = New System.Drawing.Point(12, 20)
        Me.UltraCheckEditor4.Name = "UltraCheckEditor4"
        Me.UltraCheckEditor4.Size = New System.Drawing.Size(300, 20)
        Me.UltraCheckEditor4.TabIndex = 51
        Me.UltraCheckEditor4.Text = "Move downloaded files to an archive folder"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 46)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel6.TabIndex = 52
        Me.UltraLabel6.Text = "Archive folder"
        '
        'UltraTextEditor4
        '
        Me.UltraTextEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FTPArchiveDir", True))
        Me.UltraTextEditor4.Location = New System.Drawing.Point(120, 44)
        Me.UltraTextEditor4.Name = "UltraTextEditor4"
        Me.UltraTextEditor4.Size = New System.Drawing.Size(382, 21)
        Me.UltraTextEditor4.TabIndex = 53
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.SQLHost)
        Me.GroupBox8.Controls.Add(Me.UltraLabel2)
        Me.GroupBox8.Controls.Add(Me.TxtSqlServerPort)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.SQLDatabaseName)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.SQLUsername)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.SQLPassword)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(520, 130)
        Me.GroupBox8.TabIndex = 54
        Me.GroupBox8.Text = "SQL Server"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Server"
        '
        'SQLHost
        '
        Me.SQLHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseHost", True))
        Me.SQLHost.Location = New System.Drawing.Point(120, 20)
        Me.SQLHost.Name = "SQLHost"
        Me.SQLHost.Size = New System.Drawing.Size(250, 21)
        Me.SQLHost.TabIndex = 56
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(380, 22)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(40, 20)
        Me.UltraLabel2.TabIndex = 57
        Me.UltraLabel2.Text = "Port"
        '
        'TxtSqlServerPort
        '
        Me.TxtSqlServerPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DataBasePort", True))
        Me.TxtSqlServerPort.Location = New System.Drawing.Point(424, 20)
        Me.TxtSqlServerPort.Name = "TxtSqlServerPort"
        Me.TxtSqlServerPort.Size = New System.Drawing.Size(78, 21)
        Me.TxtSqlServerPort.TabIndex = 58
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "Database"
        '
        'SQLDatabaseName
        '
        Me.SQLDatabaseName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseName", True))
        Me.SQLDatabaseName.Location = New System.Drawing.Point(120, 46)
        Me.SQLDatabaseName.Name = "SQLDatabaseName"
        Me.SQLDatabaseName.Size = New System.Drawing.Size(250, 21)
        Me.SQLDatabaseName.TabIndex = 60
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "User Name"
        '
        'SQLUsername
        '
        Me.SQLUsername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseUserName", True))
        Me.SQLUsername.Location = New System.Drawing.Point(120, 72)
        Me.SQLUsername.Name = "SQLUsername"
        Me.SQLUsername.Size = New System.Drawing.Size(250, 21)
        Me.SQLUsername.TabIndex = 62
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "Password"
        '
        'SQLPassword
        '
        Me.SQLPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SQLPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabasePassword", True))
        Me.SQLPassword.Location = New System.Drawing.Point(120, 98)
        Me.SQLPassword.Name = "SQLPassword"
        Me.SQLPassword.Size = New System.Drawing.Size(250, 21)
        Me.SQLPassword.TabIndex = 64
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.UltraGrid2)
        Me.GroupBox12.Controls.Add(Me.Button1)
        Me.GroupBox12.Controls.Add(Me.Button10)
        Me.GroupBox12.Controls.Add(Me.Button12)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(520, 130)
        Me.GroupBox12.TabIndex = 65
        Me.GroupBox12.Text = "Field Map"
        '
        'UltraGrid2
        '
        Me.UltraGrid2.DataSource = Me.FieldMappingsBindingSource
        Me.UltraGrid2.Location = New System.Drawing.Point(12, 20)
        Me.UltraGrid2.Name = "UltraGrid2"
        Me.UltraGrid2.Size = New System.Drawing.Size(380, 100)
        Me.UltraGrid2.TabIndex = 66
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(400, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 24)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "Edit..."
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(400, 50)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(102, 24)
        Me.Button10.TabIndex = 68
        Me.Button10.Text = "Import..."
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(400, 80)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(102, 24)
        Me.Button12.TabIndex = 69
        Me.Button12.Text = "Export..."
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label31)
        Me.GroupBox26.Controls.Add(Me.MySqlHost)
        Me.GroupBox26.Controls.Add(Me.UltraLabel3)
        Me.GroupBox26.Controls.Add(Me.TxtMySqlPort)
        Me.GroupBox26.Controls.Add(Me.Label33)
        Me.GroupBox26.Controls.Add(Me.MySQLDatabaseName)
        Me.GroupBox26.Controls.Add(Me.Label39)
        Me.GroupBox26.Controls.Add(Me.MySQLUsername)
        Me.GroupBox26.Controls.Add(Me.Label40)
        Me.GroupBox26.Controls.Add(Me.MySQLPassword)
        Me.GroupBox26.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(520, 130)
        Me.GroupBox26.TabIndex = 70
        Me.GroupBox26.Text = "MySQL Server"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(12, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 20)
        Me.Label31.TabIndex = 71
        Me.Label31.Text = "Server"
        '
        'MySqlHost
        '
        Me.MySqlHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseHost", True))
        Me.MySqlHost.Location = New System.Drawing.Point(120, 20)
        Me.MySqlHost.Name = "MySqlHost"
        Me.MySqlHost.Size = New System.Drawing.Size(250, 21)
        Me.MySqlHost.TabIndex = 72
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(380, 22)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(40, 20)
        Me.UltraLabel3.TabIndex = 73
        Me.UltraLabel3.Text = "Port"
        '
        'TxtMySqlPort
        '
        Me.TxtMySqlPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DataBasePort", True))
        Me.TxtMySqlPort.Location = New System.Drawing.Point(424, 20)
        Me.TxtMySqlPort.Name = "TxtMySqlPort"
        Me.TxtMySqlPort.Size = New System.Drawing.Size(78, 21)
        Me.TxtMySqlPort.TabIndex = 74
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(12, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "Database"
        '
        'MySQLDatabaseName
        '
        Me.MySQLDatabaseName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseName", True))
        Me.MySQLDatabaseName.Location = New System.Drawing.Point(120, 46)
        Me.MySQLDatabaseName.Name = "MySQLDatabaseName"
        Me.MySQLDatabaseName.Size = New System.Drawing.Size(250, 21)
        Me.MySQLDatabaseName.TabIndex = 76
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(12, 74)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 20)
        Me.Label39.TabIndex = 77
        Me.Label39.Text = "User Name"
        '
        'MySQLUsername
        '
        Me.MySQLUsername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseUserName", True))
        Me.MySQLUsername.Location = New System.Drawing.Point(120, 72)
        Me.MySQLUsername.Name = "MySQLUsername"
        Me.MySQLUsername.Size = New System.Drawing.Size(250, 21)
        Me.MySQLUsername.TabIndex = 78
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(12, 100)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 20)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "Password"
        '
        'MySQLPassword
        '
        Me.MySQLPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MySQLPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabasePassword", True))
        Me.MySQLPassword.Location = New System.Drawing.Point(120, 98)
        Me.MySQLPassword.Name = "MySQLPassword"
        Me.MySQLPassword.Size = New System.Drawing.Size(250, 21)
        Me.MySQLPassword.TabIndex = 80
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.UltraGrid3)
        Me.GroupBox22.Controls.Add(Me.Button16)
        Me.GroupBox22.Controls.Add(Me.Button15)
        Me.GroupBox22.Controls.Add(Me.Button13)
        Me.GroupBox22.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(520, 130)
        Me.GroupBox22.TabIndex = 81
        Me.GroupBox22.Text = "Field Map"
        '
        'UltraGrid3
        '
        Me.UltraGrid3.DataSource = Me.FieldMappingsBindingSource
        Me.UltraGrid3.Location = New System.Drawing.Point(12, 20)
        Me.UltraGrid3.Name = "UltraGrid3"
        Me.UltraGrid3.Size = New System.Drawing.Size(380, 100)
        Me.UltraGrid3.TabIndex = 82
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(400, 20)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(102, 24)
        Me.Button16.TabIndex = 83
        Me.Button16.Text = "Edit..."
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(400, 50)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(102, 24)
        Me.Button15.TabIndex = 84
        Me.Button15.Text = "Import..."
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(400, 80)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(102, 24)
        Me.Button13.TabIndex = 85
        Me.Button13.Text = "Export..."
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TxtAccessMdbPath)
        Me.GroupBox15.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox15.TabIndex = 86
        Me.GroupBox15.Text = "Database File"
        '
        'TxtAccessMdbPath
        '
        EditorButton2.Key = "Select"
        EditorButton2.Text = "..."
        Me.TxtAccessMdbPath.ButtonsRight.Add(EditorButton2)
        Me.TxtAccessMdbPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabaseName", True))
        Me.TxtAccessMdbPath.Location = New System.Drawing.Point(12, 20)
        Me.TxtAccessMdbPath.Name = "TxtAccessMdbPath"
        Me.TxtAccessMdbPath.Size = New System.Drawing.Size(490, 21)
        Me.TxtAccessMdbPath.TabIndex = 87
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label5)
        Me.GroupBox18.Controls.Add(Me.TxtAccessPassword)
        Me.GroupBox18.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox18.TabIndex = 88
        Me.GroupBox18.Text = "Database Password"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Password"
        '
        'TxtAccessPassword
        '
        Me.TxtAccessPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtAccessPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DatabasePassword", True))
        Me.TxtAccessPassword.Location = New System.Drawing.Point(120, 20)
        Me.TxtAccessPassword.Name = "TxtAccessPassword"
        Me.TxtAccessPassword.Size = New System.Drawing.Size(250, 21)
        Me.TxtAccessPassword.TabIndex = 90
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.UltraGrid1)
        Me.GroupBox19.Controls.Add(Me.Button8)
        Me.GroupBox19.Controls.Add(Me.Button9)
        Me.GroupBox19.Controls.Add(Me.Button11)
        Me.GroupBox19.Location = New System.Drawing.Point(12, 188)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(520, 150)
        Me.GroupBox19.TabIndex = 91
        Me.GroupBox19.Text = "Field Map"
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.FieldMappingsBindingSource
        Me.UltraGrid1.Location = New System.Drawing.Point(12, 20)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(380, 120)
        Me.UltraGrid1.TabIndex = 92
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(400, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(102, 24)
        Me.Button8.TabIndex = 93
        Me.Button8.Text = "Edit..."
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(400, 50)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(102, 24)
        Me.Button9.TabIndex = 94
        Me.Button9.Text = "Import..."
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(400, 80)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(102, 24)
        Me.Button11.TabIndex = 95
        Me.Button11.Text = "Export..."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TxtExcelDir)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.Text = "Orders Folder"
        '
        'TxtExcelDir
        '
        EditorButton3.Key = "Select"
        EditorButton3.Text = "..."
        Me.TxtExcelDir.ButtonsRight.Add(EditorButton3)
        Me.TxtExcelDir.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "FilesDirectory", True))
        Me.TxtExcelDir.Location = New System.Drawing.Point(12, 20)
        Me.TxtExcelDir.Name = "TxtExcelDir"
        Me.TxtExcelDir.Size = New System.Drawing.Size(490, 21)
        Me.TxtExcelDir.TabIndex = 97
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox1)
        Me.GroupBox21.Controls.Add(Me.TxtArchiveExcel)
        Me.GroupBox21.Controls.Add(Me.UltraCheckEditor3)
        Me.GroupBox21.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(520, 100)
        Me.GroupBox21.TabIndex = 98
        Me.GroupBox21.Text = "Archive"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ArchiveImportedFiles", True))
        Me.CheckBox1.Location = New System.Drawing.Point(12, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox1.TabIndex = 99
        Me.CheckBox1.Text = "Move imported files to an archive folder"
        '
        'TxtArchiveExcel
        '
        EditorButton4.Key = "Select"
        EditorButton4.Text = "..."
        Me.TxtArchiveExcel.ButtonsRight.Add(EditorButton4)
        Me.TxtArchiveExcel.Enabled = False
        Me.TxtArchiveExcel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "ArchiveFilesDirectory", True))
        Me.TxtArchiveExcel.Location = New System.Drawing.Point(12, 46)
        Me.TxtArchiveExcel.Name = "TxtArchiveExcel"
        Me.TxtArchiveExcel.Size = New System.Drawing.Size(490, 21)
        Me.TxtArchiveExcel.TabIndex = 100
        '
        'UltraCheckEditor3
        '
        Me.UltraCheckEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "RenameArchivedFiles", True))
        Me.UltraCheckEditor3.Location = New System.Drawing.Point(12, 72)
        Me.UltraCheckEditor3.Name = "UltraCheckEditor3"
        Me.UltraCheckEditor3.Size = New System.Drawing.Size(300, 20)
        Me.UltraCheckEditor3.TabIndex = 101
        Me.UltraCheckEditor3.Text = "Rename archived files"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor1)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 76)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(520, 52)
        Me.UltraGroupBox1.TabIndex = 102
        Me.UltraGroupBox1.Text = "Orders URL"
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPImportURL", True))
        Me.UltraTextEditor1.Location = New System.Drawing.Point(12, 20)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(490, 21)
        Me.UltraTextEditor1.TabIndex = 103
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox2.Controls.Add(Me.UltraTextEditor2)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.UltraTextEditor3)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(12, 132)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(520, 80)
        Me.UltraGroupBox2.TabIndex = 104
        Me.UltraGroupBox2.Text = "Account"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 22)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel4.TabIndex = 105
        Me.UltraLabel4.Text = "User Name"
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPUserName", True))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(120, 20)
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(250, 21)
        Me.UltraTextEditor2.TabIndex = 106
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 48)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel5.TabIndex = 107
        Me.UltraLabel5.Text = "Password"
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "HTTPPassword", True))
        Me.UltraTextEditor3.Location = New System.Drawing.Point(120, 46)
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.Size = New System.Drawing.Size(250, 21)
        Me.UltraTextEditor3.TabIndex = 108
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Controls.Add(Me.LstCompanyNameFormat)
        Me.GroupBox13.Controls.Add(Me.lblCompanyNameSample)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox13.TabIndex = 109
        Me.GroupBox13.Text = "Company Name"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(12, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        Me.Label22.TabIndex = 110
        Me.Label22.Text = "Format"
        '
        'LstCompanyNameFormat
        '
        Me.LstCompanyNameFormat.Items.Add("None", "None")
        Me.LstCompanyNameFormat.Items.Add("Proper Case", "Proper Case")
        Me.LstCompanyNameFormat.Items.Add("Lower Case", "Lower Case")
        Me.LstCompanyNameFormat.Items.Add("Upper Case", "Upper Case")
        Me.LstCompanyNameFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "CompanyNameFormat", True))
        Me.LstCompanyNameFormat.Location = New System.Drawing.Point(120, 20)
        Me.LstCompanyNameFormat.Name = "LstCompanyNameFormat"
        Me.LstCompanyNameFormat.Size = New System.Drawing.Size(200, 21)
        Me.LstCompanyNameFormat.TabIndex = 111
        '
        'lblCompanyNameSample
        '
        Me.lblCompanyNameSample.Location = New System.Drawing.Point(120, 48)
        Me.lblCompanyNameSample.Name = "lblCompanyNameSample"
        Me.lblCompanyNameSample.Size = New System.Drawing.Size(200, 20)
        Me.lblCompanyNameSample.TabIndex = 112
        Me.lblCompanyNameSample.Text = "Sample text"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label11)
        Me.GroupBox14.Controls.Add(Me.LstAddressFormat)
        Me.GroupBox14.Controls.Add(Me.LblAddress1Sample)
        Me.GroupBox14.Controls.Add(Me.Label20)
        Me.GroupBox14.Controls.Add(Me.ChkForceUpperPostCode)
        Me.GroupBox14.Location = New System.Drawing.Point(12, 160)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(520, 100)
        Me.GroupBox14.TabIndex = 113
        Me.GroupBox14.Text = "Address"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 114
        Me.Label11.Text = "Format"
        '
        'LstAddressFormat
        '
        Me.LstAddressFormat.Items.Add("None", "None")
        Me.LstAddressFormat.Items.Add("Proper Case", "Proper Case")
        Me.LstAddressFormat.Items.Add("Lower Case", "Lower Case")
        Me.LstAddressFormat.Items.Add("Upper Case", "Upper Case")
        Me.LstAddressFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "AddressFormat", True))
        Me.LstAddressFormat.Location = New System.Drawing.Point(120, 20)
        Me.LstAddressFormat.Name = "LstAddressFormat"
        Me.LstAddressFormat.Size = New System.Drawing.Size(200, 21)
        Me.LstAddressFormat.TabIndex = 115
        '
        'LblAddress1Sample
        '
        Me.LblAddress1Sample.Location = New System.Drawing.Point(120, 48)
        Me.LblAddress1Sample.Name = "LblAddress1Sample"
        Me.LblAddress1Sample.Size = New System.Drawing.Size(200, 20)
        Me.LblAddress1Sample.TabIndex = 116
        Me.LblAddress1Sample.Text = "Sample text"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(12, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.TabIndex = 117
        Me.Label20.Text = "Post Code"
        '
        'ChkForceUpperPostCode
        '
        Me.ChkForceUpperPostCode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "UpperCasePostCodes", True))
        Me.ChkForceUpperPostCode.Location = New System.Drawing.Point(120, 72)
        Me.ChkForceUpperPostCode.Name = "ChkForceUpperPostCode"
        Me.ChkForceUpperPostCode.Size = New System.Drawing.Size(250, 20)
        Me.ChkForceUpperPostCode.TabIndex = 118
        Me.ChkForceUpperPostCode.Text = "Force upper case"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TxtTakenBy)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 264)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox10.TabIndex = 119
        Me.GroupBox10.Text = "Orders Taken By"
        '
        'TxtTakenBy
        '
        Me.TxtTakenBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "OrderTakenBy", True))
        Me.TxtTakenBy.Location = New System.Drawing.Point(12, 20)
        Me.TxtTakenBy.Name = "TxtTakenBy"
        Me.TxtTakenBy.Size = New System.Drawing.Size(490, 21)
        Me.TxtTakenBy.TabIndex = 120
        '
        'BtnAdvancedOptions
        '
        Me.BtnAdvancedOptions.Location = New System.Drawing.Point(402, 322)
        Me.BtnAdvancedOptions.Name = "BtnAdvancedOptions"
        Me.BtnAdvancedOptions.Size = New System.Drawing.Size(130, 24)
        Me.BtnAdvancedOptions.TabIndex = 121
        Me.BtnAdvancedOptions.Text = "Advanced Options..."
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.SagePath)
        Me.GroupBox16.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(520, 52)
        Me.GroupBox16.TabIndex = 122
        Me.GroupBox16.Text = "Sage Program Folder"
        '
        'SagePath
        '
        EditorButton5.Key = "Search"
        EditorButton5.Text = "Search"
        Me.SagePath.ButtonsRight.Add(EditorButton5)
        EditorButton6.Key = "Select"
        EditorButton6.Text = "..."
        Me.SagePath.ButtonsRight.Add(EditorButton6)
        Me.SagePath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SagePath", True))
        Me.SagePath.Location = New System.Drawing.Point(12, 20)
        Me.SagePath.Name = "SagePath"
        Me.SagePath.Size = New System.Drawing.Size(490, 21)
        Me.SagePath.TabIndex = 123
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LstSageCompanys)
        Me.GroupBox1.Controls.Add(Me.TxtSagePath)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.Text = "Company"
        '
        'LstSageCompanys
        '
        Me.LstSageCompanys.Location = New System.Drawing.Point(12, 20)
        Me.LstSageCompanys.Name = "LstSageCompanys"
        Me.LstSageCompanys.Size = New System.Drawing.Size(490, 21)
        Me.LstSageCompanys.TabIndex = 125
        '
        'TxtSagePath
        '
        Me.TxtSagePath.ReadOnly = True
        Me.TxtSagePath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SageAccDataPath", True))
        Me.TxtSagePath.Location = New System.Drawing.Point(12, 48)
        Me.TxtSagePath.Name = "TxtSagePath"
        Me.TxtSagePath.Size = New System.Drawing.Size(380, 21)
        Me.TxtSagePath.TabIndex = 126
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(400, 46)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 24)
        Me.Button5.TabIndex = 127
        Me.Button5.Text = "Browse..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TxtUserName)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtPassword)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox2.TabIndex = 128
        Me.GroupBox2.Text = "Sage Login"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "User Name"
        '
        'TxtUserName
        '
        Me.TxtUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SageUserName", True))
        Me.TxtUserName.Location = New System.Drawing.Point(120, 20)
        Me.TxtUserName.Name = "TxtUserName"
        Me.TxtUserName.Size = New System.Drawing.Size(250, 21)
        Me.TxtUserName.TabIndex = 130
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Password"
        '
        'TxtPassword
        '
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SagePassword", True))
        Me.TxtPassword.Location = New System.Drawing.Point(120, 46)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Size = New System.Drawing.Size(250, 21)
        Me.TxtPassword.TabIndex = 132
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(382, 302)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 24)
        Me.Button4.TabIndex = 133
        Me.Button4.Text = "Test Connection"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.LstCustomerAssociationType)
        Me.GroupBox11.Controls.Add(Me.Label9)
        Me.GroupBox11.Controls.Add(Me.TxtDefaultAccount)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox11.TabIndex = 134
        Me.GroupBox11.Text = "Customers"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 135
        Me.Label12.Text = "Customer account"
        '
        'LstCustomerAssociationType
        '
        Me.LstCustomerAssociationType.Items.Add("Find/Create", "Find or create the account")
        Me.LstCustomerAssociationType.Items.Add("Use Existing", "Use an existing account")
        Me.LstCustomerAssociationType.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "CustomerAssociationType", True))
        Me.LstCustomerAssociationType.Location = New System.Drawing.Point(120, 20)
        Me.LstCustomerAssociationType.Name = "LstCustomerAssociationType"
        Me.LstCustomerAssociationType.Size = New System.Drawing.Size(200, 21)
        Me.LstCustomerAssociationType.TabIndex = 136
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "Default account"
        '
        'TxtDefaultAccount
        '
        Me.TxtDefaultAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "CustomerAssociationAccNo", True))
        Me.TxtDefaultAccount.Location = New System.Drawing.Point(120, 46)
        Me.TxtDefaultAccount.Name = "TxtDefaultAccount"
        Me.TxtDefaultAccount.Size = New System.Drawing.Size(200, 21)
        Me.TxtDefaultAccount.TabIndex = 138
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label13)
        Me.GroupBox20.Controls.Add(Me.ComboBox2)
        Me.GroupBox20.Controls.Add(Me.Label14)
        Me.GroupBox20.Controls.Add(Me.DrpInvoiceType)
        Me.GroupBox20.Location = New System.Drawing.Point(12, 160)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox20.TabIndex = 139
        Me.GroupBox20.Text = "Save As"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 140
        Me.Label13.Text = "Insert as"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.Add("Invoice", "Invoice")
        Me.ComboBox2.Items.Add("Sales Order (SOP)", "Sales Order (SOP)")
        Me.ComboBox2.Items.Add("Purchase Order (POP)", "Purchase Order (POP)")
        Me.ComboBox2.Items.Add("Transaction", "Transaction")
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "InsertAs", True))
        Me.ComboBox2.Location = New System.Drawing.Point(120, 20)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.TabIndex = 141
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 142
        Me.Label14.Text = "Type"
        '
        'DrpInvoiceType
        '
        Me.DrpInvoiceType.DataSource = Me.BsInvoiceTypes
        Me.DrpInvoiceType.DisplayMember = "Description"
        Me.DrpInvoiceType.ValueMember = "Value"
        Me.DrpInvoiceType.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "InvoiceSOPType", True))
        Me.DrpInvoiceType.Location = New System.Drawing.Point(120, 46)
        Me.DrpInvoiceType.Name = "DrpInvoiceType"
        Me.DrpInvoiceType.Size = New System.Drawing.Size(200, 21)
        Me.DrpInvoiceType.TabIndex = 143
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ChkProductsMustExistInSage)
        Me.GroupBox17.Controls.Add(Me.ChkAddProductsToSage)
        Me.GroupBox17.Controls.Add(Me.ChkUseSageProductText)
        Me.GroupBox17.Controls.Add(Me.CheckBox2)
        Me.GroupBox17.Location = New System.Drawing.Point(12, 244)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(520, 100)
        Me.GroupBox17.TabIndex = 144
        Me.GroupBox17.Text = "Products"
        '
        'ChkProductsMustExistInSage
        '
        Me.ChkProductsMustExistInSage.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ProductMustExistInSage", True))
        Me.ChkProductsMustExistInSage.Location = New System.Drawing.Point(12, 20)
        Me.ChkProductsMustExistInSage.Name = "ChkProductsMustExistInSage"
        Me.ChkProductsMustExistInSage.Size = New System.Drawing.Size(240, 20)
        Me.ChkProductsMustExistInSage.TabIndex = 145
        Me.ChkProductsMustExistInSage.Text = "Products must exist in Sage"
        '
        'ChkAddProductsToSage
        '
        Me.ChkAddProductsToSage.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "AddProductsToSage", True))
        Me.ChkAddProductsToSage.Location = New System.Drawing.Point(260, 20)
        Me.ChkAddProductsToSage.Name = "ChkAddProductsToSage"
        Me.ChkAddProductsToSage.Size = New System.Drawing.Size(240, 20)
        Me.ChkAddProductsToSage.TabIndex = 146
        Me.ChkAddProductsToSage.Text = "Add new products to Sage"
        '
        'ChkUseSageProductText
        '
        Me.ChkUseSageProductText.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "UseSageProductText", True))
        Me.ChkUseSageProductText.Location = New System.Drawing.Point(12, 46)
        Me.ChkUseSageProductText.Name = "ChkUseSageProductText"
        Me.ChkUseSageProductText.Size = New System.Drawing.Size(240, 20)
        Me.ChkUseSageProductText.TabIndex = 147
        Me.ChkUseSageProductText.Text = "Use the Sage product description"
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "UseSageProductTaxCodes", True))
        Me.CheckBox2.Location = New System.Drawing.Point(260, 46)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(240, 20)
        Me.CheckBox2.TabIndex = 148
        Me.CheckBox2.Text = "Use the Sage product tax codes"
        '
        'UltraValidator1: one validation group per page that is checked before leaving it
        '
        Dim ValidationGroup1 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("General")
        Me.UltraValidator1.GetValidationSettings(Me.JobName).ValidationGroup = ValidationGroup1
        Me.UltraValidator1.GetValidationSettings(Me.JobName).IsRequired = True
        Dim ValidationGroup2 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("HTTP")
        Me.UltraValidator1.GetValidationSettings(Me.TxtImportURL).ValidationGroup = ValidationGroup2
        Me.UltraValidator1.GetValidationSettings(Me.TxtImportURL).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtHTTPUserName).ValidationGroup = ValidationGroup2
        Me.UltraValidator1.GetValidationSettings(Me.TxtHTTPUserName).IsRequired = False
        Dim ValidationGroup3 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("FTP")
        Me.UltraValidator1.GetValidationSettings(Me.TxtFTPServer).ValidationGroup = ValidationGroup3
        Me.UltraValidator1.GetValidationSettings(Me.TxtFTPServer).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtFTPUserName).ValidationGroup = ValidationGroup3
        Me.UltraValidator1.GetValidationSettings(Me.TxtFTPUserName).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtFTPArchiveDir).ValidationGroup = ValidationGroup3
        Me.UltraValidator1.GetValidationSettings(Me.TxtFTPArchiveDir).IsRequired = False
        Dim ValidationGroup4 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("SFTP")
        Me.UltraValidator1.GetValidationSettings(Me.SftpServer).ValidationGroup = ValidationGroup4
        Me.UltraValidator1.GetValidationSettings(Me.SftpServer).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.SftpUser).ValidationGroup = ValidationGroup4
        Me.UltraValidator1.GetValidationSettings(Me.SftpUser).IsRequired = True
        Dim ValidationGroup5 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("SQLServer")
        Me.UltraValidator1.GetValidationSettings(Me.SQLHost).ValidationGroup = ValidationGroup5
        Me.UltraValidator1.GetValidationSettings(Me.SQLHost).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.SQLDatabaseName).ValidationGroup = ValidationGroup5
        Me.UltraValidator1.GetValidationSettings(Me.SQLDatabaseName).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtSqlServerPort).ValidationGroup = ValidationGroup5
        Me.UltraValidator1.GetValidationSettings(Me.TxtSqlServerPort).IsRequired = False
        Dim ValidationGroup6 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("MySql")
        Me.UltraValidator1.GetValidationSettings(Me.MySqlHost).ValidationGroup = ValidationGroup6
        Me.UltraValidator1.GetValidationSettings(Me.MySqlHost).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.MySQLDatabaseName).ValidationGroup = ValidationGroup6
        Me.UltraValidator1.GetValidationSettings(Me.MySQLDatabaseName).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.MySQLUsername).ValidationGroup = ValidationGroup6
        Me.UltraValidator1.GetValidationSettings(Me.MySQLUsername).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtMySqlPort).ValidationGroup = ValidationGroup6
        Me.UltraValidator1.GetValidationSettings(Me.TxtMySqlPort).IsRequired = False
        Dim ValidationGroup7 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("Access")
        Me.UltraValidator1.GetValidationSettings(Me.TxtAccessMdbPath).ValidationGroup = ValidationGroup7
        Me.UltraValidator1.GetValidationSettings(Me.TxtAccessMdbPath).IsRequired = True
        Dim ValidationGroup8 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("FlatFile")
        Me.UltraValidator1.GetValidationSettings(Me.TxtExcelDir).ValidationGroup = ValidationGroup8
        Me.UltraValidator1.GetValidationSettings(Me.TxtExcelDir).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtArchiveExcel).ValidationGroup = ValidationGroup8
        Me.UltraValidator1.GetValidationSettings(Me.TxtArchiveExcel).IsRequired = False
        Dim ValidationGroup9 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("MyFavShop")
        Me.UltraValidator1.GetValidationSettings(Me.UltraTextEditor2).ValidationGroup = ValidationGroup9
        Me.UltraValidator1.GetValidationSettings(Me.UltraTextEditor2).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.UltraTextEditor3).ValidationGroup = ValidationGroup9
        Me.UltraValidator1.GetValidationSettings(Me.UltraTextEditor3).IsRequired = True
        Dim ValidationGroup10 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("Sage1")
        Me.UltraValidator1.GetValidationSettings(Me.SagePath).ValidationGroup = ValidationGroup10
        Me.UltraValidator1.GetValidationSettings(Me.SagePath).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.LstSageCompanys).ValidationGroup = ValidationGroup10
        Me.UltraValidator1.GetValidationSettings(Me.LstSageCompanys).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtSagePath).ValidationGroup = ValidationGroup10
        Me.UltraValidator1.GetValidationSettings(Me.TxtSagePath).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.TxtUserName).ValidationGroup = ValidationGroup10
        Me.UltraValidator1.GetValidationSettings(Me.TxtUserName).IsRequired = True
        Dim ValidationGroup11 As Infragistics.Win.Misc.ValidationGroup = Me.UltraValidator1.ValidationGroups.Add("Sage2")
        Me.UltraValidator1.GetValidationSettings(Me.LstCustomerAssociationType).ValidationGroup = ValidationGroup11
        Me.UltraValidator1.GetValidationSettings(Me.LstCustomerAssociationType).IsRequired = True
        Me.UltraValidator1.GetValidationSettings(Me.ComboBox2).ValidationGroup = ValidationGroup11
        Me.UltraValidator1.GetValidationSettings(Me.ComboBox2).IsRequired = True
        '
        'JobWizard
        '
        Me.ClientSize = New System.Drawing.Size(544, 440)
        Me.Controls.Add(Me.Wizard1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JobWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Job Wizard"
        Me.Wizard1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents GroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents TxtCallBackURL As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox7 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ChkUseHTTPAuthentication As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtHTTPPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TxtHTTPUserName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents TxtImportURL As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox11 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtDefaultAccount As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents LstSageCompanys As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents GroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents TxtUserName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GroupBox13 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents GroupBox14 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents LstCompanyNameFormat As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ChkForceUpperPostCode As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents LstAddressFormat As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Wizard1 As BrabeVia.Wizard.Wizard
    Friend WithEvents General As BrabeVia.Wizard.WizardPage
    Friend WithEvents HTTP As BrabeVia.Wizard.WizardPage
    Friend WithEvents Header4 As BrabeVia.Wizard.Header
    Friend WithEvents Sage1 As BrabeVia.Wizard.WizardPage
    Friend WithEvents Header6 As BrabeVia.Wizard.Header
    Friend WithEvents GroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents JobName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ChkSaveToSageOnDownload As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents WizardPage2 As BrabeVia.Wizard.WizardPage
    Friend WithEvents GroupBox10 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Header2 As BrabeVia.Wizard.Header
    Friend WithEvents TxtSagePath As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox9 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ImportSource As BrabeVia.Wizard.WizardPage
    Friend WithEvents SQLServer As BrabeVia.Wizard.WizardPage
    Friend WithEvents Header3 As BrabeVia.Wizard.Header
    Friend WithEvents Header5 As BrabeVia.Wizard.Header
    Friend WithEvents GroupBox8 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SQLUsername As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SQLPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label6 As Infragistics.Win.Misc.UltraLabel
End Class
