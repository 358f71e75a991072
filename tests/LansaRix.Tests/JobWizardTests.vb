Imports System.Windows.Forms
Imports LansaRix

''' <summary>
''' The job wizard as Form1's New Job opens it: a new row in AppDataSet.Jobs, then
''' New JobWizard(JobID), driven through the wizard's own Next and Back buttons.
''' </summary>
Public Class JobWizardTests

    ''' <summary>
    ''' Adds to the shared AppDataSet as it stands; nothing here clears rows left by other tests.
    ''' </summary>
    Private Shared Function NewJob(ByVal ImportSource As String) As DataDataSet.JobsRow
        Dim Job As DataDataSet.JobsRow = AppDataSet.Jobs.NewJobsRow
        Job.JobName = "Wizard Test"
        Job.ImportSource = ImportSource
        AppDataSet.Jobs.AddJobsRow(Job)
        Return Job
    End Function

    Private Shared Function Find(ByVal Wizard As JobWizard, ByVal Name As String) As Control
        ' Controls.Find with True searches all nested controls. Single throws if the name is
        ' missing or appears twice.
        Return Wizard.Controls.Find(Name, True).Single()
    End Function

    ''' <summary>
    ''' Clicks the wizard's "next" or "back" button and returns the name of the page shown then.
    ''' </summary>
    Private Shared Function PageAfter(ByVal Wizard As JobWizard, ByVal Button As String) As String
        ' After the click, exactly one WizardPage under Wizard1 must be visible, or Single throws.
        ' That page's name is returned.
        CType(Find(Wizard, Button), Button).PerformClick()
        Return Find(Wizard, "Wizard1").Controls.OfType(Of BrabeVia.Wizard.WizardPage)().Single(Function(Page) Page.Visible).Name
    End Function

    <Fact>
    Public Sub NextGoesToTheChosenSourcesPageAndBackReturnsThroughIt()
        Dim Job As DataDataSet.JobsRow = NewJob("FLATFILE")
        Using Wizard As New JobWizard(Job.JobID)
            Wizard.Show()
            ' With JobName already set, the first Next goes straight to ImportSource. The next
            ' test, with JobName empty, stops on General first.
            Assert.Equal("ImportSource", PageAfter(Wizard, "next"))
            Assert.Equal("FlatFiles", PageAfter(Wizard, "next"))
            Assert.Equal("ImportSource", PageAfter(Wizard, "back"))

            ' The source text decides where Next goes: MYSQL DATABASE leads to MySql and FLATFILE
            ' leads to FlatFiles. Back from either returns to ImportSource.
            Find(Wizard, "TxtImportSource").Text = "MYSQL DATABASE"
            Assert.Equal("MySql", PageAfter(Wizard, "next"))
            Assert.Equal("ImportSource", PageAfter(Wizard, "back"))

            Find(Wizard, "TxtImportSource").Text = "FLATFILE"
            Assert.Equal("FlatFiles", PageAfter(Wizard, "next"))
            ' An existing folder in TxtExcelDir lets the FlatFiles page pass on to WizardPage2.
            Find(Wizard, "TxtExcelDir").Text = IO.Path.GetTempPath()
            Assert.Equal("WizardPage2", PageAfter(Wizard, "next"))
            Assert.Equal("FlatFiles", PageAfter(Wizard, "back"))
        End Using
    End Sub

    <Fact>
    Public Sub APageThatFailsItsCheckKeepsTheUserOnIt()
        Dim Job As DataDataSet.JobsRow = NewJob("MYSQL DATABASE")
        ' An empty name makes the wizard stop on the General page until a name is typed.
        Job.JobName = ""
        Job.DatabaseHost = "127.0.0.1"
        Job.DatabaseName = "shop"
        Job.DatabaseUserName = "shop"
        ' A complete field map, so that on the MySQL page only the page's own check decides.
        For Each Column As String In {"DbCustTbl", "DbCustTblCustID", "DbOrdTbl", "DbOrdTblCustID", "DbOrdTblFlagField", "DbOrdTblOrderID", "DbItemsTbl", "DbItemsTblOrderID", "DbUpdateTbl"}
            ' Every table and column name for the database source is filled in, each with its own
            ' column name.
            Job(Column) = Column
        Next
        ' One mapping per field of a new SOIFieldList, with each database field named the same as
        ' the field.
        For Each Field As SOIFieldList.FieldsRow In New SOIFieldList().Fields
            Dim Mapping As DataRow = AppDataSet.FieldMappings.NewRow
            Mapping("JobID") = Job.JobID
            Mapping("AppTable") = Field.SoiModule
            Mapping("AppField") = Field.Name
            Mapping("DbField") = Field.Name
            AppDataSet.FieldMappings.Rows.Add(Mapping)
        Next

        Using Wizard As New JobWizard(Job.JobID)
            Wizard.Show()
            Assert.Equal("General", PageAfter(Wizard, "next"))
            Find(Wizard, "JobName").Text = "MySQL shop"
            Assert.Equal("ImportSource", PageAfter(Wizard, "next"))
            Assert.Equal("MySql", PageAfter(Wizard, "next"))

            ' "33o6" holds a letter, so the page's check keeps the wizard on MySql. The all-digit
            ' value then lets it go on.
            Find(Wizard, "TxtMySqlPort").Text = "33o6"
            Assert.Equal("MySql", PageAfter(Wizard, "next"))
            Find(Wizard, "TxtMySqlPort").Text = "3306"
            Assert.Equal("WizardPage2", PageAfter(Wizard, "next"))
        End Using
    End Sub

    <Fact>
    Public Sub TheSourceAndSageCompanyChosenInTheirListsReachTheJob()
        Dim Job As DataDataSet.JobsRow = NewJob("HTTP")
        Using Wizard As New JobWizard(Job.JobID)
            Wizard.Show()
            Assert.Equal("ImportSource", PageAfter(Wizard, "next"))
            Dim Grid = CType(Find(Wizard, "GridImportSource"), Infragistics.Win.UltraWinGrid.UltraGrid)
            ' Activating the FLATFILE row alone writes it into Job.ImportSource, replacing the
            ' HTTP value the job began with.
            Grid.Rows.First(Function(Row) Row.Cells("ImportSource").Text = "FLATFILE").Activate()
            Assert.Equal("FLATFILE", Job.ImportSource)
            Assert.Equal("FlatFiles", PageAfter(Wizard, "next"))
            Find(Wizard, "TxtExcelDir").Text = IO.Path.GetTempPath()
            Assert.Equal("WizardPage2", PageAfter(Wizard, "next"))
            Assert.Equal("Sage1", PageAfter(Wizard, "next"))

            ' A folder that exists: the Sage folder is searched for companies once it loses the focus.
            Dim SageDir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "WizardSage")).FullName
            Find(Wizard, "SagePath").Text = SageDir
            Dim Companies = CType(Find(Wizard, "LstSageCompanys"), Infragistics.Win.UltraWinEditors.UltraComboEditor)
            ' The list gets an item by hand, with the value folder/company and a display text.
            ' Setting Value writes SageAccDataPath, while SagePath keeps the folder typed above.
            Companies.Items.Add(SageDir & "/company", "Company Ltd")
            Companies.Value = SageDir & "/company"
            Assert.Equal(SageDir & "/company", Job.SageAccDataPath)
            Assert.Equal(SageDir, Job.SagePath)
            Assert.Equal("FLATFILE", Job.ImportSource)

            ' A user name has to be filled in before Next leaves Sage1.
            Find(Wizard, "TxtUserName").Text = "MANAGER"
            Assert.Equal("Sage2", PageAfter(Wizard, "next"))
            ' Choosing Find/Create leaves the invoice type list enabled, as the next check shows.
            CType(Find(Wizard, "LstCustomerAssociationType"), Infragistics.Win.UltraWinEditors.UltraComboEditor).Value = "Find/Create"
            Dim InvoiceType = CType(Find(Wizard, "DrpInvoiceType"), Infragistics.Win.UltraWinEditors.UltraComboEditor)
            Assert.True(InvoiceType.Enabled)
            InvoiceType.Value = "sdoServiceInvoice"
            ' The last Next finishes the wizard and stores the list's value, not its display text,
            ' in InvoiceSOPType.
            CType(Find(Wizard, "next"), Button).PerformClick()
        End Using
        Assert.Equal("sdoServiceInvoice", Job.InvoiceSOPType)
        ' Reopening the wizard for the same job shows the stored value under its display text,
        ' "Service Invoice".
        Using Wizard As New JobWizard(Job.JobID)
            Wizard.Show()
            Dim InvoiceType = CType(Find(Wizard, "DrpInvoiceType"), Infragistics.Win.UltraWinEditors.UltraComboEditor)
            Assert.True(InvoiceType.Enabled)
            Assert.Equal("Service Invoice", InvoiceType.Text)
        End Using
    End Sub

End Class
