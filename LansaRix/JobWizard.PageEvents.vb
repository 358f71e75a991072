' Handles the page events of the job wizard: which page follows each Next or Back, checking each
' page's validation group, opening a source database so the field map editor can read its tables,
' saving and loading a job's field map as XML, and filling the Sage company settings. The handlers
' share the job's row (through Job and JobRecord), the FieldMappings table of DataDataSet filtered
' by JobID, UltraValidator1 with its named groups, and one FolderBrowserDialog1. The route runs
' General, then ImportSource, then the page of the chosen source, then WizardPage2 and Sage1. Each
' source page's Next checks its own group, and the database pages also check the field map. A page
' that fails keeps the wizard where it is by naming itself as the next page.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports BrabeVia.Wizard
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

Partial Public Class JobWizard
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Builds a SQL Server connection from the page's boxes, opens it for the field map editor,
        ' and closes it once the editor's dialog returns.
        Dim cnStrB As New System.Data.SqlClient.SqlConnectionStringBuilder
        cnStrB.InitialCatalog = SQLDatabaseName.Text
        cnStrB.DataSource = SQLHost.Text
        cnStrB.UserID = SQLUsername.Text
        cnStrB.Password = SQLPassword.Text
        If TxtSqlServerPort.Text <> "" Then
            ' SQL Server takes its port after a comma in the data source, so host db1 with port
            ' 1433 becomes db1,1433.
            cnStrB.DataSource &= "," & TxtSqlServerPort.Text
        End If
        Dim cn As New SqlClient.SqlConnection(cnStrB.ConnectionString)
        Try
            ' A connection that fails to open shows its message, and the editor is not shown.
            cn.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim dbe As New DatabaseExplorer(cn)
        dbe.DatabaseType = DatabaseTypes.SqlServer
        dbe.DatabaseName = SQLDatabaseName.Text
        If TxtSqlServerPort.Text <> "" Then
            dbe.Port = TxtSqlServerPort.Text
        End If
        ' The editor works on this job's rows in FieldMappings while the connection stays open, so
        ' Close waits until the dialog has returned.
        Dim fme As New FieldMapEditor(JobRecord, JobID, dbe)
        fme.ShowDialog(Me)
        cn.Close()
        If fme.DialogResult <> DialogResult.OK Then
            ' RejectChanges reverts every change made to the table since its last AcceptChanges,
            ' not only the ones made in the editor.
            Me.DataDataSet.FieldMappings.RejectChanges()
        End If
        fme.Close()
        fme.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves the three import buttons. It replaces this job's whole field map with the
    ''' one read from the chosen file.
    ''' </summary>
    Private Sub ImportFieldMap(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click, Button10.Click, Button9.Click
        If OpenFieldMapDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ifm As New ImportFieldMap(OpenFieldMapDialog.FileName)
            'Delete the exisiting fields mappings
            Dim FieldMapView As New DataView(Me.DataDataSet.FieldMappings, "JobID=" & JobID.ToString, "", DataViewRowState.CurrentRows)
            While FieldMapView.Count > 0
                FieldMapView.Item(0).Row.Delete()
            End While
            'Add the new one
            For Each k As String In ifm.Customers.Keys
                ' Each key of a section becomes one mapping row: the application field, its
                ' section as AppTableType, the database field, and this job's ID.
                Dim r As DataRow = Me.DataDataSet.FieldMappings.NewRow
                r("AppField") = k
                r("AppTable") = AppTableType.Customers
                r("DbField") = ifm.Customers.Item(k)
                r("JobID") = JobID
                Me.DataDataSet.FieldMappings.Rows.Add(r)
            Next
            For Each k As String In ifm.Orders.Keys
                Dim r As DataRow = Me.DataDataSet.FieldMappings.NewRow
                r("AppField") = k
                r("AppTable") = AppTableType.Orders
                r("DbField") = ifm.Orders.Item(k)
                r("JobID") = JobID
                Me.DataDataSet.FieldMappings.Rows.Add(r)
            Next
            For Each k As String In ifm.OrderItems.Keys
                Dim r As DataRow = Me.DataDataSet.FieldMappings.NewRow
                r("AppField") = k
                r("AppTable") = AppTableType.OrderItems
                r("DbField") = ifm.OrderItems.Item(k)
                r("JobID") = JobID
                Me.DataDataSet.FieldMappings.Rows.Add(r)
            Next
            ' These are the same nine table and key columns that ExportFieldMap writes as
            ' attributes, so a file exported here comes back with the same settings.
            JobRecord(0)("DbCustTbl") = ifm.DbCustTbl
            JobRecord(0)("DbCustTblCustID") = ifm.DbCustTblCustID
            JobRecord(0)("DbOrdTbl") = ifm.DbOrdTbl
            JobRecord(0)("DbOrdTblCustID") = ifm.DbOrdTblCustID
            JobRecord(0)("DbOrdTblFlagField") = ifm.DbOrdTblFlagField
            JobRecord(0)("DbOrdTblOrderID") = ifm.DbOrdTblOrderID
            JobRecord(0)("DbUpdateTbl") = ifm.DbUpdateTbl
            JobRecord(0)("DbItemsTbl") = ifm.DbItemsTbl
            JobRecord(0)("DbItemsTblOrderID") = ifm.DbItemsTblOrderID
        End If
    End Sub


    Public Sub ExportFieldMap(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click
        ' Writes this job's field map as XML: one element each for Customer, Order and OrderItems,
        ' with table and key attributes taken from the job row and a FieldMap holding one Field
        ' per mapping.
        If SaveFileDialogExportFieldMap.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim X As New Xml.XmlDocument
            X.LoadXml("<?xml version=""1.0"" standalone=""yes"" ?>" & vbCrLf & _
            "<" & "DocumentElement" & ">" & vbCrLf & "</" & "DocumentElement" & ">")
            ' The root is taken back from the loaded document, so the three section elements hang
            ' under DocumentElement.
            Dim Doc As Xml.XmlNode = X.GetElementsByTagName("DocumentElement")(0)


            Dim CusElem As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "Customer", "")
            Doc.AppendChild(CusElem)
            Dim attr As Xml.XmlAttribute = X.CreateAttribute("Table")
            ' ToString turns a DBNull column into an empty string, so an unset table name is
            ' written as an empty attribute and not skipped.
            attr.Value = JobRecord(0)("DbCustTbl").ToString
            CusElem.Attributes.Append(attr)
            attr = X.CreateAttribute("CustomerIDField")
            attr.Value = JobRecord(0)("DbCustTblCustID").ToString
            CusElem.Attributes.Append(attr)
            Dim CusMap As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "FieldMap", "")
            CusElem.AppendChild(CusMap)
            ' The enum joins the filter as its numeric value, the same value the import stores in
            ' AppTable, so only this job's customer mappings are listed.
            Dim cusView As New DataView(Me.DataDataSet.FieldMappings, "JobID=" & JobID & " AND AppTable=" & AppTableType.Customers, "", DataViewRowState.CurrentRows)
            For Each drv As DataRowView In cusView
                Dim xCus As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "Field", "")
                CusMap.AppendChild(xCus)
                attr = X.CreateAttribute("Name")
                attr.Value = drv("AppField").ToString
                xCus.Attributes.Append(attr)
                attr = X.CreateAttribute("DataBaseField")
                attr.Value = drv("DbField").ToString
                xCus.Attributes.Append(attr)

            Next


            ' The order section carries five attributes. Together with the customer and item
            ' sections this makes nine, the nine that the import reads back.
            Dim OrdElem As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "Order", "")
            Doc.AppendChild(OrdElem)
            attr = X.CreateAttribute("Table")
            attr.Value = JobRecord(0)("DbOrdTbl").ToString
            OrdElem.Attributes.Append(attr)
            attr = X.CreateAttribute("OrderIDField")
            attr.Value = JobRecord(0)("DbOrdTblOrderID").ToString
            OrdElem.Attributes.Append(attr)
            attr = X.CreateAttribute("CustomerIDField")
            attr.Value = JobRecord(0)("DbOrdTblCustID").ToString
            OrdElem.Attributes.Append(attr)
            attr = X.CreateAttribute("FlagField")
            attr.Value = JobRecord(0)("DbOrdTblFlagField").ToString
            OrdElem.Attributes.Append(attr)
            attr = X.CreateAttribute("UpdateTable")
            attr.Value = JobRecord(0)("DbUpdateTbl").ToString
            OrdElem.Attributes.Append(attr)
            Dim OrdMap As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "FieldMap", "")
            OrdElem.AppendChild(OrdMap)
            Dim ordView As New DataView(Me.DataDataSet.FieldMappings, "JobID=" & JobID & " AND AppTable=" & AppTableType.Orders, "", DataViewRowState.CurrentRows)
            For Each drv As DataRowView In ordView
                Dim xOrd As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "Field", "")
                OrdMap.AppendChild(xOrd)
                attr = X.CreateAttribute("Name")
                attr.Value = drv("AppField").ToString
                xOrd.Attributes.Append(attr)
                attr = X.CreateAttribute("DataBaseField")
                attr.Value = drv("DbField").ToString
                xOrd.Attributes.Append(attr)
            Next


            Dim ItemElem As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "OrderItems", "")
            Doc.AppendChild(ItemElem)
            attr = X.CreateAttribute("Table")
            attr.Value = JobRecord(0)("DbItemsTbl").ToString
            ItemElem.Attributes.Append(attr)
            attr = X.CreateAttribute("OrderIDField")
            attr.Value = JobRecord(0)("DbItemsTblOrderID").ToString
            ItemElem.Attributes.Append(attr)
            Dim ItemMap As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "FieldMap", "")
            ItemElem.AppendChild(ItemMap)
            Dim itemView As New DataView(Me.DataDataSet.FieldMappings, "JobID=" & JobID & " AND AppTable=" & AppTableType.OrderItems, "", DataViewRowState.CurrentRows)
            For Each drv As DataRowView In itemView
                Dim xItems As Xml.XmlNode = X.CreateNode(Xml.XmlNodeType.Element, "Field", "")
                ItemMap.AppendChild(xItems)
                attr = X.CreateAttribute("Name")
                attr.Value = drv("AppField").ToString
                xItems.Attributes.Append(attr)
                attr = X.CreateAttribute("DataBaseField")
                attr.Value = drv("DbField").ToString
                xItems.Attributes.Append(attr)
            Next

            ' Save overwrites a file that already exists at the chosen path.
            X.Save(SaveFileDialogExportFieldMap.FileName)
        End If
    End Sub

    Private Sub Wizard1_HelpClick(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.HelpClickEventArgs) Handles Wizard1.HelpClick
        ' Opens the help on the topic of the page whose help was clicked.
        OpenHelpFileOnTopic(e.Page.HelpTopic)
    End Sub


    Private Sub GridImportSource_AfterRowActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridImportSource.AfterRowActivate
        ' This assumes an active row exists whenever the event fires. The source goes into the
        ' row, which shows it in TxtImportSource: text set in that box alone never reaches the row.
        Job.ImportSource = GridImportSource.ActiveRow.Cells("ImportSource").Text
    End Sub

    Private Sub ImportSource_ShowFromNext(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSource.ShowFromNext
        ' Finds the first grid row whose source text equals the box's text in upper case. The
        ' grid's ImportSource cells have to be upper case to match.
        Dim row = (From Rows In GridImportSource.Rows Where Rows.Cells("ImportSource").Text = TxtImportSource.Text.ToUpper).FirstOrDefault
        ' Activating the row raises AfterRowActivate, which writes the source to the job. When no
        ' row matches, nothing is activated and the source stays as it was.
        If row IsNot Nothing Then row.Activate()
    End Sub

    ''' <summary>
    ''' This also runs when WizardPage2 is shown by Next, so the sample shows the saved choice. An
    ''' index outside 0 to 3, such as -1 with nothing selected, leaves the sample as it was.
    ''' </summary>
    Private Sub LstCompanyNameFormat_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstCompanyNameFormat.ValueChanged, WizardPage2.ShowFromNext
        Select Case LstCompanyNameFormat.SelectedIndex
            Case 0
                lblCompanyNameSample.Text = "Sample text"
            Case 1
                lblCompanyNameSample.Text = "Sample Text"
            Case 2
                lblCompanyNameSample.Text = "sample text"
            Case 3
                lblCompanyNameSample.Text = "SAMPLE TEXT"
        End Select
    End Sub

    ''' <summary>
    ''' Works like the company name sample, for the address format.
    ''' </summary>
    Private Sub LstAddressFormat_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstAddressFormat.ValueChanged, WizardPage2.ShowFromNext
        Select Case LstAddressFormat.SelectedIndex
            Case 0
                LblAddress1Sample.Text = "Sample text"
            Case 1
                LblAddress1Sample.Text = "Sample Text"
            Case 2
                LblAddress1Sample.Text = "sample text"
            Case 3
                LblAddress1Sample.Text = "SAMPLE TEXT"
        End Select
    End Sub

    Function ValidateFlatFilePage() As Boolean
        ' Checks only the controls in the FlatFile group. Controls on other pages take no part.
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("FlatFile"), True, False).IsValid
    End Function

    Private Sub FlatFiles_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles FlatFiles.CloseFromNext
        If ValidateFlatFilePage() = False Then
            ' Naming the page itself as the next page keeps the wizard on it while a required box
            ' is empty or invalid.
            e.Page = FlatFiles
        Else
            e.Page = WizardPage2
        End If
    End Sub

    Private Sub CheckBox1_CheckedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedValueChanged
        ' The archive folder is both required and editable only while the box is ticked.
        UltraValidator1.GetValidationSettings(TxtArchiveExcel).IsRequired = CheckBox1.Checked
        TxtArchiveExcel.Enabled = CheckBox1.Checked
    End Sub

    Private Sub FlatFiles_CloseFromBack(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles FlatFiles.CloseFromBack, HTTP.CloseFromBack, SQLServer.CloseFromBack, Access.CloseFromBack
        ' Every source page goes Back to ImportSource and not to the page before it in the
        ' wizard's own order.
        e.Page = ImportSource
    End Sub

    Private Sub MyFavShop_CloseFromBack(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles MyFavShop.CloseFromBack
        e.Page = ImportSource
    End Sub

    Private Sub MyFavShop_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles MyFavShop.CloseFromNext
        ' On success MyFavShop, like the other source pages, moves on to WizardPage2.
        If ValidateMyFavShopPage() = False Then
            e.Page = MyFavShop
        Else
            e.Page = WizardPage2
        End If
    End Sub

    Private Sub FTP_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles FTP.CloseFromNext
        If ValidateFTPPage() Then
            e.Page = WizardPage2
        Else
            e.Page = FTP
        End If
    End Sub

    Private Sub FTP_CloseFromBack(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles FTP.CloseFromBack
        e.Page = ImportSource
    End Sub

    Private Sub SFTP_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles SFTP.CloseFromNext
        If ValidateSFTPPage() Then
            e.Page = WizardPage2
        Else
            e.Page = SFTP
        End If
    End Sub

    Private Sub SFTP_CloseFromBack(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles SFTP.CloseFromBack
        e.Page = ImportSource
    End Sub


    Private Sub BtnAdvancedOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdvancedOptions.Click
        ' The version stays 0 when Sage cannot be reached or no company is chosen. The advanced
        ' dialog then gets 0 in place of a real version.
        Dim sVersion As Integer = 0
        If My.Application.CanConnectToSage = True Then
            If LstSageCompanys.Text.Trim <> "" Then
                Dim oSage As New SageSDOObjects.Sage.SageConnector
                oSage.CompanyPath = TxtSagePath.Text
                ' The version is read from the company path in TxtSagePath, not from the list's
                ' value.
                sVersion = oSage.Version
            End If
        End If
        ' The dialog gets the same data source as this form's jobs binding. Its edits therefore
        ' land in this form's rows, and EndEdit or CancelEdit decides whether the pending edit of
        ' each current item is kept.
        Dim t As New JobWizardAdvanced(JobsBindingSource.DataSource, sVersion, SageProgramType)
        If t.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            t.JobsBindingSource.EndEdit()
            t.CustomerBindingSource.EndEdit()
            t.OrdersBindingSource.EndEdit()
            t.OrderItemsBindingSource.EndEdit()
        Else
            t.JobsBindingSource.CancelEdit()
            t.CustomerBindingSource.CancelEdit()
            t.OrdersBindingSource.CancelEdit()
            t.OrderItemsBindingSource.CancelEdit()
        End If
        t.Close()
        t.Dispose()
    End Sub

    Private Sub MySql_CloseFromBack(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles MySql.CloseFromBack
        e.Page = ImportSource
    End Sub

    Private Sub MySql_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles MySql.CloseFromNext
        If ValidateMySQLPage() = True Then
            ' This view holds every current mapping in the table, of all jobs, not only this
            ' job's. The database pages that use DatabasePageNext filter by JobID instead.
            Dim fieldmapsview As New DataView(Me.DataDataSet.FieldMappings, "", "", DataViewRowState.CurrentRows)
            Dim Valid As ValidationResult = ValidateFieldMap(JobRecord(0).Row, fieldmapsview)
            If Valid.IsValid = False Then
                ' The page is set before the viewer is shown, so closing the viewer leaves the
                ' wizard on the MySql page.
                e.Page = MySql
                Dim EV As New ErrorViewer
                EV.TextBox1.Text = Valid.FailedReason
                EV.Text = "Field Map Validation"
                EV.GroupBox1.Text = "Field Map Validation"
                EV.ShowDialog(Me)
                EV.Close()
                EV.Dispose()
            Else
                e.Page = WizardPage2
            End If
        Else
            e.Page = MySql
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' The MySQL counterpart of the SQL Server button. Here the port goes in the builder's own
        ' Port property and not after the server name.
        Dim cnstrb As New MySql.Data.MySqlClient.MySqlConnectionStringBuilder
        cnstrb.Database = Me.MySQLDatabaseName.Text
        cnstrb.Server = MySqlHost.Text
        cnstrb.UserID = MySQLUsername.Text
        cnstrb.Password = MySQLPassword.Text
        If TxtMySqlPort.Text <> "" Then
            cnstrb.Port = TxtMySqlPort.Text
        End If
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection(cnstrb.ConnectionString)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim dbe As New DatabaseExplorer(cn)
        dbe.DatabaseType = DatabaseTypes.MySql
        dbe.DatabaseName = MySQLDatabaseName.Text
        If TxtMySqlPort.Text <> "" Then
            dbe.Port = TxtMySqlPort.Text
        End If
        Dim fme As New FieldMapEditor(JobRecord, JobID, dbe)
        fme.ShowDialog(Me)
        cn.Close()
        If fme.DialogResult <> DialogResult.OK Then
            Me.DataDataSet.FieldMappings.RejectChanges()
        End If
        fme.Close()
        fme.Dispose()
    End Sub

    Private Sub SagePath_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles SagePath.EditorButtonClick
        ' The editor has two buttons: Search lists the Sage installs found, and Select browses for
        ' a folder.
        Select Case e.Button.Key
            Case "Search"
                Dim SearchForSage As New SageSDOObjects.SearchForSage
                SearchForSage.ShowDialog(Me)
                If SearchForSage.DialogResult = Windows.Forms.DialogResult.OK Then
                    If SearchForSage.ListView1.SelectedItems.Count > 0 Then
                        ' Only the first selected install is used, and the company list is
                        ' refilled from its folder.
                        SagePath.Text = SearchForSage.ListView1.SelectedItems(0).Text
                        FillSageCompanyPaths()
                    End If
                End If
                SearchForSage.Close()
                SearchForSage.Dispose()
            Case "Select"
                ' The browser opens at the current path. Cancelling leaves SelectedPath as it was,
                ' so that path is written back and the list is refilled.
                If SagePath.Text <> "" Then FolderBrowserDialog1.SelectedPath = SagePath.Text
                FolderBrowserDialog1.ShowDialog()
                If FolderBrowserDialog1.SelectedPath <> "" Then
                    SagePath.Text = FolderBrowserDialog1.SelectedPath
                    FillSageCompanyPaths()
                End If
        End Select
    End Sub

    Private Sub TxtAccessMdbPath_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles TxtAccessMdbPath.EditorButtonClick
        If OpenMDBDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TxtAccessMdbPath.Text = OpenMDBDialog.FileName
        End If
    End Sub


    Private Sub TxtExcelDir_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles TxtExcelDir.EditorButtonClick
        ' FolderBrowserDialog1 is shared by several boxes, so its starting folder is the last one
        ' chosen in any of them.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TxtExcelDir.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub TxtArchiveExcel_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles TxtArchiveExcel.EditorButtonClick
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TxtArchiveExcel.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ChkFTPArchiveFiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFTPArchiveFiles.CheckedChanged
        ' Only the requirement follows the tick. The archive box itself stays enabled.
        UltraValidator1.GetValidationSettings(TxtFTPArchiveDir).IsRequired = ChkFTPArchiveFiles.Checked
    End Sub

    Private Sub UltraValidator1_Validating(ByVal sender As Object, ByVal e As Infragistics.Win.Misc.ValidatingEventArgs) Handles UltraValidator1.Validating
        ' Or evaluates both sides, so CanConnectToSage is read on every Validating event.
        If Job.SimulateSaveToSage = True Or My.Application.CanConnectToSage = False Then
            ' When saving to Sage is only simulated, or Sage cannot be reached, each Sage setting
            ' control is forced valid. This lets the wizard be completed without a Sage install.
            If e.Control Is SagePath Then 'Sage Path
                ' Controls not named here keep the result the validator gave them.
                e.IsValid = True
            ElseIf e.Control Is LstSageCompanys Then 'Sage Company Code
                e.IsValid = True
            ElseIf e.Control Is TxtSagePath Then
                e.IsValid = True
            ElseIf e.Control Is TxtUserName Then 'Sage UserName
                e.IsValid = True
            ElseIf e.Control Is LstCustomerAssociationType Then 'Sage Way to associate Customer Account with email addres
                e.IsValid = True
            ElseIf e.Control Is ComboBox2 Then 'Sage Way to associate Customer Account with email addres
                e.IsValid = True
            End If
        End If
    End Sub


    Private Sub MyFavShop_ShowFromNext(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyFavShop.ShowFromNext
        ' Each time the page is reached by Next, the address box is set to this fixed address,
        ' replacing any address typed before.
        Me.UltraTextEditor1.Text = "https://www.edirectory.co.uk/merchants/pages/orderdetailsbulk.asp"
    End Sub

    Private Sub SagePath_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SagePath.KeyUp
        ' Shift+F5 reloads the Sage settings. EndEdit first puts any typed text into the row, then
        ' InitJobSageSettings runs on the job.
        If e.Shift AndAlso e.KeyCode = Keys.F5 Then
            JobsBindingSource.EndEdit()
            InitJobSageSettings(Job)
            ' ResetCurrentItem makes the bound boxes show the row as InitJobSageSettings left it,
            ' before the companies are listed from the new path.
            JobsBindingSource.ResetCurrentItem()
            FillSageCompanyPaths()
        End If
    End Sub

    Private Sub SftpKeyFile_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles SftpKeyFile.EditorButtonClick
        ' A key file and a password are kept mutually exclusive. Choosing a file clears the
        ' password through SftpKeyFile_ValueChanged.
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
            SftpKeyFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub SftpKeyFile_ValueChanged(sender As Object, e As EventArgs) Handles SftpKeyFile.ValueChanged
        If SftpKeyFile.Text <> "" Then
            'clear password
            SftpPassword.Value = ""
        End If
    End Sub

    Private Sub SftpPassword_ValueChanged(sender As Object, e As EventArgs) Handles SftpPassword.ValueChanged
        If SftpPassword.Text <> "" Then
            ' Typing a password clears the key file, and that change empties nothing more in
            ' return.
            SftpKeyFile.Value = ""
        End If
    End Sub

    Private Sub Wizard1_FinishClicked(ByVal sender As Object, ByVal e As BrabeVia.Wizard.FinishClickedEventArgs) Handles Wizard1.FinishClicked
        ' The wizard then closes with OK, and Form1 saves the data file.
        JobsBindingSource.EndEdit()
        ' The field mappings are committed too, so the last edit in a bound grid reaches its row
        ' before the data is saved.
        FieldMappingsBindingSource.EndEdit()
    End Sub

    Function ValidateGeneralPage() As Boolean
        ' Each of these checks one named group with the same arguments. It is valid when every
        ' control in that group passes, including the results set by the Validating handlers.
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("General"), True, False).IsValid
    End Function

    Function ValidateHTTPPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("HTTP"), True, False).IsValid
    End Function

    Function ValidateFTPPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("FTP"), True, False).IsValid
    End Function

    Function ValidateSFTPPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("SFTP"), True, False).IsValid
    End Function

    Function ValidateSQLServerPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("SQLServer"), True, False).IsValid
    End Function

    Function ValidateMySQLPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("MySql"), True, False).IsValid
    End Function

    Function ValidateAccessPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("Access"), True, False).IsValid
    End Function

    Function ValidateMyFavShopPage() As Boolean
        Return UltraValidator1.Validate(UltraValidator1.ValidationGroups("MyFavShop"), True, False).IsValid
    End Function

    ''' <summary>
    ''' The ports are plain text: one that is given and is not a number fails its page's check.
    ''' </summary>
    Private Sub UltraValidator1_ValidatingPort(ByVal sender As Object, ByVal e As Infragistics.Win.Misc.ValidatingEventArgs) Handles UltraValidator1.Validating
        ' An empty port passes, while text such as 14x3 fails. The handler only ever sets IsValid
        ' to False, so it never overturns a failure found elsewhere.
        If (e.Control Is TxtMySqlPort OrElse e.Control Is TxtSqlServerPort) AndAlso e.Control.Text <> "" AndAlso Not IsNumeric(e.Control.Text) Then
            e.IsValid = False
        End If
    End Sub

    Private Sub General_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles General.CloseFromNext
        ' When the page is valid, e.Page is left alone and the wizard goes to its own next page.
        If ValidateGeneralPage() = False Then e.Page = General
    End Sub

    ''' <summary>
    ''' The page of the import source chosen on the ImportSource page, or that page itself while no
    ''' known source is chosen.
    ''' </summary>
    Private Function SourcePage() As WizardPage
        ' The comparison ignores case: sql server database and SQL Server Database both lead to
        ' SQLServer. Any other text, including an empty box, falls through to ImportSource.
        Select Case TxtImportSource.Text.ToUpper
            Case "HTTP" : Return HTTP
            Case "FTP" : Return FTP
            Case "SFTP" : Return SFTP
            Case "SQL SERVER DATABASE" : Return SQLServer
            Case "MYSQL DATABASE" : Return MySql
            Case "ACCESS DATABASE" : Return Access
            Case "FLATFILE" : Return FlatFiles
        End Select
        Return ImportSource
    End Function

    Private Sub ImportSource_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles ImportSource.CloseFromNext
        ' A source that is not recognised names ImportSource as the next page, so Next stays there
        ' until a known source is chosen.
        e.Page = SourcePage()
    End Sub

    Private Sub WizardPage2_CloseFromBack(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles WizardPage2.CloseFromBack
        ' Back from WizardPage2 returns to the page of the source now chosen, whichever page led
        ' there.
        e.Page = SourcePage()
    End Sub

    Private Sub WizardPage2_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles WizardPage2.CloseFromNext
        ' The Sage pages come after the shared options page for every source.
        e.Page = Sage1
    End Sub

    Private Sub HTTP_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles HTTP.CloseFromNext
        If ValidateHTTPPage() Then
            e.Page = WizardPage2
        Else
            e.Page = HTTP
        End If
    End Sub

    Private Sub SQLServer_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles SQLServer.CloseFromNext
        ' SQL Server and Access share the same page check followed by the field map check.
        e.Page = DatabasePageNext(SQLServer, ValidateSQLServerPage())
    End Sub

    Private Sub Access_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles Access.CloseFromNext
        e.Page = DatabasePageNext(Access, ValidateAccessPage())
    End Sub

    ''' <summary>
    ''' A database page moves on to WizardPage2 only when the page and the job's field map are
    ''' valid; field map errors keep the wizard on the page and are listed in a viewer.
    ''' </summary>
    Private Function DatabasePageNext(ByVal Page As WizardPage, ByVal PageIsValid As Boolean) As WizardPage
        ' The field map is checked only after the page's own controls pass, so only one kind of
        ' error is shown at a time.
        If PageIsValid = False Then Return Page
        ' Only this job's current mappings are checked. Rows deleted by an import or in the editor
        ' are left out.
        Dim Valid As ValidationResult = ValidateFieldMap(Job, New DataView(Me.DataDataSet.FieldMappings, "JobID=" & JobID, "", DataViewRowState.CurrentRows))
        If Valid.IsValid Then Return WizardPage2
        Dim EV As New ErrorViewer
        EV.TextBox1.Text = Valid.FailedReason
        EV.Text = "Field Map Validation"
        EV.GroupBox1.Text = "Field Map Validation"
        EV.ShowDialog(Me)
        EV.Close()
        EV.Dispose()
        ' Returning the page itself keeps the wizard on it once the viewer is closed.
        Return Page
    End Function

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The same connection the Access importer makes, for the field map editor to read.
        Dim sb As New OleDbConnectionStringBuilder
        ' The OLE DB provider follows the file's extension, compared in lower case, so Data.MDB
        ' and data.mdb choose the same provider.
        Select Case IO.Path.GetExtension(TxtAccessMdbPath.Text).ToLower()
            Case ".mdb"
                sb.Provider = "Microsoft.Jet.OLEDB.4.0"
            Case ".accdb"
                sb.Provider = "Microsoft.ACE.OLEDB.12.0"
        End Select
        sb.DataSource = TxtAccessMdbPath.Text
        ' With PersistSecurityInfo off, the open connection does not hand the password back
        ' through its ConnectionString.
        sb.PersistSecurityInfo = False
        If TxtAccessPassword.Text <> "" Then
            sb("Database Password") = TxtAccessPassword.Text
        End If
        Dim cn As New OleDbConnection(sb.ConnectionString)
        Try
            cn.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The database name given to the explorer is the file path, since an Access file holds a
        ' single database.
        Dim dbe As New DatabaseExplorer(cn)
        dbe.DatabaseType = DatabaseTypes.Access
        dbe.DatabaseName = TxtAccessMdbPath.Text
        Dim fme As New FieldMapEditor(JobRecord, JobID, dbe)
        fme.ShowDialog(Me)
        cn.Close()
        If fme.DialogResult <> DialogResult.OK Then
            Me.DataDataSet.FieldMappings.RejectChanges()
        End If
        fme.Close()
        fme.Dispose()
    End Sub

    Private Sub ChkUseHTTPAuthentication_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkUseHTTPAuthentication.CheckedChanged
        ' The user name and password are used, and the user name required, only while
        ' authentication is ticked.
        TxtHTTPUserName.Enabled = ChkUseHTTPAuthentication.Checked
        TxtHTTPPassword.Enabled = ChkUseHTTPAuthentication.Checked
        ' Without a tick, an empty user name passes the HTTP page check.
        UltraValidator1.GetValidationSettings(TxtHTTPUserName).IsRequired = ChkUseHTTPAuthentication.Checked
    End Sub

    ''' <summary>
    ''' Lists the Sage companies found under the Sage program folder and selects the job's own.
    ''' </summary>
    Private Sub FillSageCompanyPaths()
        ' Clearing first means a refill shows the current folder's companies only, with none left
        ' over from the last path.
        LstSageCompanys.Items.Clear()
        For Each Company As DataRow In SageSDOObjects.[Shared].GetCompanyList(SagePath.Text, True).Rows
            ' Each item's value is the company's folder and its text is the company name.
            ' LstSageCompanys_ValueChanged writes both to the job.
            LstSageCompanys.Items.Add(Company("CompanyPath"), Company("CompanyName").ToString)
        Next
        ' Selecting by the lower-cased path picks the job's own company when the list holds that
        ' path in lower case. Button5 stores paths lower-cased for this reason. If nothing
        ' matches, no company is selected.
        LstSageCompanys.Value = TxtSagePath.Text.ToLower
    End Sub

    Private Sub Sage1_ShowFromNext(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sage1.ShowFromNext
        ' The list is built each time the page is reached, so it follows any change to the Sage
        ' path made earlier.
        FillSageCompanyPaths()
    End Sub

    Private Sub SagePath_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SagePath.Validated
        ' Leaving the path box after a typed change refills the companies from the new folder.
        FillSageCompanyPaths()
    End Sub

    Private Sub LstSageCompanys_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstSageCompanys.ValueChanged
        If LstSageCompanys.Value IsNot Nothing AndAlso LstSageCompanys.Text <> "" Then
            ' The company's path goes into the row, and the program folder shown is written to it
            ' first: a change to the row shows the row again in every bound box.
            SagePath.DataBindings("Text").WriteValue()
            Job.SageAccDataPath = LstSageCompanys.Value.ToString
            Job.SageCompany = LstSageCompanys.Text
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A company folder outside the Sage program folder.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The path is stored lower-cased so FillSageCompanyPaths can select it by value on the
            ' next refill.
            Job.SageAccDataPath = FolderBrowserDialog1.SelectedPath.ToLower
            Job.SageCompany = SageSDOObjects.[Shared].GetCompanyName(FolderBrowserDialog1.SelectedPath, True)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Tests the company and login against Sage, and keeps the data version and edition that
        ' the advanced options are offered for.
        ' A folder holding no Sage data gives SageConnector no engine, and its calls throw.
        Dim oSage As New SageSDOObjects.Sage.SageConnector
        oSage.CompanyPath = TxtSagePath.Text
        Try
            If oSage.IsValidUser(TxtSagePath.Text, TxtUserName.Text, TxtPassword.Text) Then
                ' The version and program type are kept in the form, and the program type is later
                ' passed to the advanced options dialog.
                CurrentSageVersion = oSage.Version
                SageProgramType = oSage.GetProgramType(CurrentSageVersion)
                ' A version is stored only after a successful login. A failed login or an
                ' exception leaves the earlier values in place.
                MsgBox("Connected to Sage data version " & CurrentSageVersion & ".", MsgBoxStyle.Information)
            Else
                MsgBox("Could not log in to this Sage company.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox("Could not connect to Sage data in this folder: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Sage1_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles Sage1.CloseFromNext
        ' The two Sage pages each check their own group and stay put while it fails. These checks
        ' pass in any case when saving to Sage is simulated or Sage cannot be reached.
        If UltraValidator1.Validate(UltraValidator1.ValidationGroups("Sage1"), True, False).IsValid = False Then e.Page = Sage1
    End Sub

    Private Sub Sage2_CloseFromNext(ByVal sender As System.Object, ByVal e As BrabeVia.Wizard.PageEventArgs) Handles Sage2.CloseFromNext
        If UltraValidator1.Validate(UltraValidator1.ValidationGroups("Sage2"), True, False).IsValid = False Then e.Page = Sage2
    End Sub

    Private Sub LstCustomerAssociationType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstCustomerAssociationType.ValueChanged
        ' The default account is the existing account the orders go to, so it is asked for only
        ' when existing accounts are used.
        TxtDefaultAccount.Enabled = ("" & LstCustomerAssociationType.Value).ToUpper = "USE EXISTING"
    End Sub

    Private Sub TxtDefaultAccount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDefaultAccount.Leave
        ' Sage account references are upper case.
        TxtDefaultAccount.Text = TxtDefaultAccount.Text.Trim.ToUpper
    End Sub

    Private Sub ComboBox2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.ValueChanged
        ' Only the types of the chosen way of saving are offered; the other ways take none.
        BsInvoiceTypes.Filter = "InsertAs='" & ("" & ComboBox2.Value).Replace("'", "''") & "'"
        ' The list is enabled only when the filter left at least one type to choose.
        DrpInvoiceType.Enabled = BsInvoiceTypes.Count > 0
    End Sub
End Class
