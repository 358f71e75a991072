' The main window of a job-based order importer. Each job becomes a tree node with Unsaved, Failed
' and Saved children, whose counts and grid contents are filtered views of AppDataSet.Orders by
' the SavedToSage and SaveToSageInvalid flags. Form1_Load picks the mode from the command line
' (licence transfer, scheduled import or interactive), titles the window from the licence, loads
' field metadata, builds the tree and wires the Progress events that move the progress panel in
' front of the orders and report panels. Selecting a node goes through TreeSelectionsChanged,
' which sets ActiveJob and either renders the job's details as HTML or binds the orders grid.
' After load, a one-shot timer runs the subscription check, which can end the application.
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports SageSDOObjects

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private SageConnetion As Sage.SageConnector
    Private StockRecord As Object
    Private SalesRecord As Object
    Private PurchaseRecord As Object
    Private SetupData As Object
    Private BankRecord As Object

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataDataSet1 As LansaRix.DataDataSet
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PanelOrders As System.Windows.Forms.Panel
    Friend WithEvents PanelReport As System.Windows.Forms.Panel
    ''' <summary>
    ''' SetTimer drives this timer, converting a schedule setting in minutes to the milliseconds
    ''' Interval expects.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BAckupSaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BackupOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialogImportJob As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialogExportJob As System.Windows.Forms.SaveFileDialog
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents _Form1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Form1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Form1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Form1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GridLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Form1_Load publishes this instance through SageFieldInfoDataSet and fills it from XML.
    ''' </summary>
    Friend WithEvents DsSageFieldInfo As LansaRix.DsSageFieldInfo
    Friend WithEvents SaveFileDialogBackup As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogRestore As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' ShowOrders replaces this source's DataSource and Filter each time a status node is chosen.
    ''' </summary>
    Friend WithEvents BsOrders As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Top-level nodes are jobs, keyed and tagged by JobID. Their children are keyed by status name
    ''' plus JobID, and UpdateCounts looks them up by that key.
    ''' </summary>
    Friend WithEvents TreeView1 As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Enabled only on interactive runs, and its first tick disables it, so the update and
    ''' subscription check runs once per start.
    ''' </summary>
    Friend WithEvents TimerUpdateCheck As System.Windows.Forms.Timer
    ''' <summary>
    ''' Brought to the front while a Progress operation is open and sent back when it closes.
    ''' </summary>
    Friend WithEvents PanelProgress As System.Windows.Forms.Panel
    Friend WithEvents BtnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ProgressGroupBox As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    ''' <summary>
    ''' Shows the HTML that DisplayJobDetails builds for a selected job node.
    ''' </summary>
    Friend WithEvents WebBrowser1 As WebBrowser


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The renewal command stays hidden unless TimerUpdateCheck_Tick finds 30 days or fewer
        ' left on the subscription.
        UltraToolbarsManager1.Tools("SubscriptionRenewal").SharedProps.Visible = False


        ' Upgrade carries user settings over from an earlier installed build. Clearing and saving
        ' UpdateRequired keeps this from repeating on later starts.
        If My.Settings.UpdateRequired = True Then
            My.Settings.Upgrade()
            My.Settings.UpdateRequired = False
            My.Settings.Save()
        End If

        ' Only the first argument is examined. /U means licence transfer; any other value marks a
        ' scheduled import run.
        If My.Application.CommandLineArgs.Count > 0 Then
            If My.Application.CommandLineArgs.Item(0) = "/U" Then
                ' update the subscription

                If Applicense IsNot Nothing Then
                    ' Without a loaded licence there is nothing to transfer, and the run only
                    ' exits.
                    TransferLicense()
                End If

                ' The exit waits for the message loop: ending the application inside Load leaves
                ' the start-up to show a disposed form. Exit Sub skips the rest of the form setup
                ' during a licence transfer.
                BeginInvoke(New MethodInvoker(AddressOf Application.Exit))
                Exit Sub
            Else
                ' any other command line means the program was started by the task scheduler to import the data
                IsRunningTask = True
            End If
        End If

        ' The title comes from the company and product settings. Holding Shift while the form
        ' loads replaces it with the assembly title and sets OverrideBranding.
        Dim TextText As String = My.Settings.AppCompany & " " & My.Settings.AppTitle
        If ModifierKeys = Keys.Shift Then
            OverrideBranding = True
            TextText = My.Application.Info.Title
        End If

        ' The title suffix follows the licence. A trial shows the days left. A serial starting
        ' with DEV- marks the developer edition and turns off Sage connections. Any other serial
        ' shows the expiry date and offers licence transfer.
        If Applicense.License.IsTrial Then
            Me.Text = TextText & ": Evaluation " & Applicense.License.DaysRemaining & " Days Remaining"
        Else

            If Applicense.License.SerialNumber.StartsWith("DEV-") Then
                Me.Text = TextText & ": Developer Edition"
                My.Application.CanConnectToSage = False
            Else
                UltraToolbarsManager1.Tools("TransferLicense").SharedProps.Visible = True
                Me.Text = TextText & ": Subscription Expires on " & Applicense.License.Expires.ToShortDateString()
            End If

        End If


        ' Publishes this form and its field-info dataset to code outside the form.
        MyMainForm = Me
        SageFieldInfoDataSet = DsSageFieldInfo


        ' A SageFieldInfo.xml beside the executable takes precedence over the embedded resource.
        ' Both are read with InferSchema, which adds any tables or columns the XML has that the
        ' dataset lacks.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\SageFieldInfo.xml") = False Then
            ' This overload parses the resource text itself as a document, rather than treating it
            ' as a file path.
            Dim ImportStream As New System.Xml.XmlTextReader(My.Resources.SageFieldInfo, Xml.XmlNodeType.Document, Nothing)
            SageFieldInfoDataSet.ReadXml(ImportStream, XmlReadMode.InferSchema)
            ImportStream.Close()
        Else
            SageFieldInfoDataSet.ReadXml(Application.StartupPath & "\SageFieldInfo.xml", XmlReadMode.InferSchema)
        End If

        ' The three panels fill the same area, so which one shows depends only on BringToFront and
        ' SendToBack calls elsewhere on the form.
        PanelOrders.Dock = DockStyle.Fill
        PanelReport.Dock = DockStyle.Fill
        PanelProgress.Dock = DockStyle.Fill

        For Each dr As DataRow In AppDataSet.Jobs.Rows
            AddJobToTree(dr)
        Next

        UpdateCounts()
        ' Only interactive runs get the update check, the normal window, selection of the first
        ' job and the simple schedule.
        If IsRunningTask = False Then
            TimerUpdateCheck.Enabled = True
            Me.WindowState = FormWindowState.Normal

            If TreeView1.Nodes.Count > 0 Then
                TreeView1.Nodes(0).Selected = True
            End If

            SetTimer()
        End If

        ' Reached on interactive and scheduled runs, but not on /U runs, which leave the method
        ' earlier.
        My.Settings.IsFirstRun = False
        My.Settings.Save()

        UltraStatusBar1.Panels(0).Text = Me.Text


        ' The handlers let operations elsewhere drive this form's progress panel. ProgressClosed
        ' is called once directly so the form starts in the closed state, with the toolbar and
        ' tree enabled.
        AddHandler Progress.OnOpened, AddressOf ProgressOpened
        AddHandler Progress.OnClosed, AddressOf ProgressClosed
        AddHandler Progress.OnUpdated, AddressOf ProgressUpdated
        ProgressClosed()

        If IsRunningTask Then
            ' A scheduled run retrieves the orders of the jobs named on its command line, as
            ' Timer1_Tick does, saves what it logged (its only record), then quits once the
            ' message loop runs.
            RetrieveOrders()
            SaveData(False)
            BeginInvoke(New MethodInvoker(AddressOf Application.Exit))
        End If


    End Sub

    ''' <summary>
    ''' Disables the toolbar and tree so no other command or job switch can start during an
    ''' operation. DoEvents processes pending messages so the change paints at once.
    ''' </summary>
    Public Sub ProgressOpened()
        UltraToolbarsManager1.Enabled = False
        TreeView1.Enabled = False
        PanelProgress.BringToFront()
        Application.DoEvents()
    End Sub

    Public Sub ProgressClosed()
        PanelProgress.SendToBack()
        UltraToolbarsManager1.Enabled = True
        TreeView1.Enabled = True
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Maximum is raised to Value when Value exceeds it; for example, Value 12 with Maximum 10 sets
    ''' Maximum to 12. Tree counts are refreshed on every update so they follow orders as they
    ''' change.
    ''' </summary>
    Public Sub ProgressUpdated(ByVal Value As Integer, ByVal Maximum As Integer)
        ProgressGroupBox.Text = Progress.Text
        ProgressBar1.Maximum = Math.Max(Maximum, Value)
        ProgressBar1.Value = Value
        BtnCancel.Enabled = Progress.CanCancel
        UpdateCounts()
        Application.DoEvents()
    End Sub

    Private Sub TimerUpdateCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdateCheck.Tick
        ' Disabled first so the check, which can open a modal dialog, runs only once and does not
        ' re-enter while the dialog is open.
        TimerUpdateCheck.Enabled = False

        OnLoadCheckForUpdates()


        ' ServerExpires must convert to a date with Convert.ToDateTime under the current culture,
        ' otherwise this tick throws.
        If ServerExpires <> "" And IsRunningTask = False Then
            Dim ServerDate As DateTime = Convert.ToDateTime(ServerExpires)
            Dim Remaining As TimeSpan = ServerDate.Subtract(Date.Now)

            ' With more than 30 days left, the reminder threshold is reset to 30. With 30 or
            ' fewer, the renewal command appears. For example, 45 days left resets the threshold
            ' and shows nothing, while 20 days left shows the command and also the dialog if 20 is
            ' at or below the saved threshold.
            If Remaining.Days > 30 Then
                My.Settings.SubscriptionReminderDays = 30
            Else
                UltraToolbarsManager1.Tools("SubscriptionRenewal").SharedProps.Visible = True
            End If

            If Remaining.Days <= My.Settings.SubscriptionReminderDays Then
                Dim f As New SubscriptionStatus(ServerDate)
                ' Remaining.Days truncates toward zero, so a subscription less than a day past its
                ' date counts as 0 and gets the normal reminder. From a full day past, the dialog
                ' is cut down to the expiry message, and the application exits after it closes.
                If Remaining.Days < 0 Then
                    My.Settings.SubscriptionReminderDays = 30
                    f.Label2.Visible = False
                    f.Label3.Visible = False
                    f.UltraComboEditor1.Visible = False
                    f.UltraButton1.Visible = False
                    f.Label1.Text = "Your subscription has expired, click the Renew button to renew it."
                End If

                ' Settings, including any threshold reset above, are saved only when the dialog
                ' returns OK.
                If f.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    My.Settings.Save()
                End If
                f.Close()
                f.Dispose()

                If Remaining.Days < 0 Then
                    ' subscription had expired, force shutdown
                    Application.Exit()
                End If
            End If
        End If

    End Sub

    Public Sub OnLoadCheckForUpdates()

    End Sub

    ''' <summary>
    ''' Sends the running version and LiveUpdateKey to the CheckForUpdates dialog, plus the proxy
    ''' settings only when UseProxy is set; ProxyPort must convert with CInt. The check starts in
    ''' the background before the dialog is shown modally.
    ''' </summary>
    Public Sub CheckForUpdates()
        Dim CheckDetails As New HostAppDetails
        CheckDetails.BuildNumber = My.Application.Info.Version.ToString
        CheckDetails.LiveUpdateKey = My.Settings.LiveUpdateKey

        If My.Settings.UseProxy = True Then
            CheckDetails.ProxyAddress = My.Settings.ProxyAddress
            CheckDetails.ProxyPort = CInt(My.Settings.ProxyPort)
            CheckDetails.ProxyUsername = My.Settings.ProxyUserName
            CheckDetails.ProxyPassword = My.Settings.ProxyPassword
            CheckDetails.ProxyDomain = My.Settings.ProxyDomain
        End If

        Dim f As New CheckForUpdates(CheckDetails)
        f.CheckInBackground()
        f.ShowDialog(Me)
        f.Close()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' An empty AdminPassword means no protection, so the function returns True without prompting.
    ''' Otherwise only an OK from CheckLogin counts.
    ''' </summary>
    Public Function IsLoggedIn() As Boolean
        If My.Settings.AdminPassword <> "" Then
            Dim f As New CheckLogin
            f.ShowDialog(Me)
            If f.DialogResult = DialogResult.OK Then
                IsLoggedIn = True
            Else
                IsLoggedIn = False
            End If
            f.Close()
            f.Dispose()
        Else
            IsLoggedIn = True
        End If
    End Function

    ''' <summary>
    ''' SheduleInterval is in minutes: 15 gives 15 * 60 * 1000 = 900000 ms. It must be at least 1,
    ''' because Timer.Interval rejects zero or less.
    ''' </summary>
    Public Sub SetTimer()
        If My.Settings.UsingSimpleShedule Then
            Me.Timer1.Interval = My.Settings.SheduleInterval * 60 * 1000
            Me.Timer1.Enabled = True
        Else
            Me.Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the placeholders of the JobDetails HTML template resource. ImportSource codes are
    ''' matched case-insensitively, and an unknown source leaves its placeholder empty; an unknown
    ''' InsertAs code is shown as stored.
    ''' </summary>
    Public Sub DisplayJobDetails(ByVal Job As DataDataSet.JobsRow)

        Dim T As String = My.Resources.JobDetails

        T = T.Replace("[JobName]", Job.JobName)
        T = T.Replace("[JobID]", Job.JobID)
        T = T.Replace("[SageCompany]", Job.SageCompany)
        T = T.Replace("[SageAccDataPath]", Job.SageAccDataPath)

        Dim ImportSource As String = ""


        Select Case Job.ImportSource.ToUpper
            Case "HTTP"
                ImportSource = "HTTP Request"
            Case "FTP"
                ImportSource = "FTP Server"
            Case "SFTP"
                ImportSource = "SFTP Server"
            Case "SQL SERVER DATABASE"
                ImportSource = "SQL Server Database"
            Case "MYSQL DATABASE"
                ImportSource = "MySQL Database"
            Case "ACCESS DATABASE"
                ImportSource = "Access Database"
            Case "FLATFILE"
                ImportSource = "Local File System(csv, excel, xml)"
        End Select

        T = T.Replace("[ImportSource]", ImportSource)


        Dim InsertAs As String = ""
        Select Case Job.InsertAs.ToUpper
            Case "SOP"
                InsertAs = "Sales Order"
            Case "POP"
                InsertAs = "Purchase Order"
            Case "INVOICE"
                InsertAs = "Invoice"
            Case "TRANSACTION"
                InsertAs = "Transaction"
            Case Else
                InsertAs = Job.InsertAs
        End Select

        T = T.Replace("[InsertAs]", InsertAs)

        ' The three flags are shown as Yes or No.
        T = T.Replace("[SaveToSageOnDownload]", IIf(Job.SaveToSageOnDownload, "Yes", "No"))
        T = T.Replace("[SimulateSaveToSage]", IIf(Job.SimulateSaveToSage, "Yes", "No"))
        T = T.Replace("[DisableFetchNotifications]", IIf(Job.DisableFetchNotifications, "Yes", "No"))

        ' Assigning DocumentText loads the HTML into the browser asynchronously.
        WebBrowser1.DocumentText = T

    End Sub




    ''' <summary>
    ''' Child keys join the status name and JobID (for JobID 7: Unsaved7, Failed7, Saved7), keeping
    ''' them unique across jobs; UpdateCounts builds the same keys. The Failed node's Tag is
    ''' Invalid, the value TreeSelectionsChanged matches on.
    ''' </summary>
    Private Sub AddJobToTree(ByVal Row As DataRow, Optional ByVal SelectNewNode As Boolean = False)
        Dim JobNode As Infragistics.Win.UltraWinTree.UltraTreeNode
        JobNode = Me.TreeView1.Nodes.Add(CStr(Row.Item("JobID")), Row.Item("JobName").ToString())
        JobNode.Tag = Row.Item("JobID")

        Dim Node As Infragistics.Win.UltraWinTree.UltraTreeNode
        Node = JobNode.Nodes.Add("Unsaved" & Row.Item("JobID"), "Unsaved")
        Node.Tag = "Unsaved"

        Dim InvalidNode As Infragistics.Win.UltraWinTree.UltraTreeNode
        InvalidNode = JobNode.Nodes.Add("Failed" & Row.Item("JobID"), "Failed")
        InvalidNode.Tag = "Invalid"

        Dim SavedNode As Infragistics.Win.UltraWinTree.UltraTreeNode
        SavedNode = JobNode.Nodes.Add("Saved" & Row.Item("JobID"), "Saved")
        SavedNode.Tag = "Saved"

        UpdateCounts(JobNode)
        JobNode.ExpandAll()

        If SelectNewNode = True Then
            JobNode.Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Refreshes every job node: its name, whether it is disabled, and its order counts.
    ''' </summary>
    Public Sub UpdateCounts()
        For Each JobNode As Infragistics.Win.UltraWinTree.UltraTreeNode In TreeView1.Nodes
            UpdateCounts(JobNode)
        Next
    End Sub

    ''' <summary>
    ''' The child nodes count the orders of the three filters that TreeSelectionsChanged shows.
    ''' </summary>
    Public Sub UpdateCounts(ByVal JobNode As Infragistics.Win.UltraWinTree.UltraTreeNode)
        ' Deleted job rows are skipped because reading a deleted row's columns throws. If no row
        ' matches, the node is left unchanged.
        Dim Job As DataDataSet.JobsRow = AppDataSet.Jobs.Where(Function(rows) rows.RowState <> DataRowState.Deleted AndAlso rows.JobID = CInt(JobNode.Tag)).FirstOrDefault
        If Job Is Nothing Then Exit Sub
        JobNode.Text = Job.JobName & IIf(Job.Enabled, "", " (Disabled)")
        ' Each pair is a child-key prefix and an Orders filter. The filters match those in
        ' TreeSelectionsChanged, so a node's count equals the rows its grid shows. For example,
        ' JobID 3 with two unsaved orders labels Unsaved3 as "Unsaved (2)".
        For Each Count As String() In {New String() {"Unsaved", "SavedToSage=0 AND SaveToSageInvalid=0"}, New String() {"Failed", "SavedToSage=0 AND SaveToSageInvalid=1"}, New String() {"Saved", "SavedToSage=1 AND SaveToSageInvalid=0"}}
            ' CurrentRows leaves deleted orders out of the count.
            Dim Orders As New DataView(AppDataSet.Orders, "JobID=" & Job.JobID & " AND " & Count(1), "", DataViewRowState.CurrentRows)
            JobNode.Nodes(Count(0) & Job.JobID).Text = Count(0) & " (" & Orders.Count & ")"
        Next
    End Sub

    ''' <summary>
    ''' The job commands need a selected job.
    ''' </summary>
    Public Sub RefreshFormState()
        ' A selected status node also counts, since its job is the parent.
        Dim HasJob As Boolean = TreeView1.SelectedNodes.Count > 0
        For Each Key As String In {"EditJob", "DeleteJob", "Export", "JobRetrieveOrders", "JobSaveToSage", "JobEraseHistory", "XmlOrderFiles", "CsvFile", "ExcelSpreadsheet"}
            UltraToolbarsManager1.Tools(Key).SharedProps.Enabled = HasJob
        Next
    End Sub

    ''' <summary>
    ''' Shows the job's orders that the filter picks. Mono's BindingSource drops the RowFilter of a
    ''' DataView it is given, so the filter is set on the BindingSource as well.
    ''' </summary>
    Private Sub ShowOrders(ByVal Filter As String)
        BsOrders.DataSource = New DataView(AppDataSet.Orders, Filter, "", DataViewRowState.CurrentRows)
        BsOrders.Filter = Filter
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles TreeView1.AfterSelect
        TreeSelectionsChanged()
    End Sub


    ''' <summary>
    ''' For a job node, ActiveJob comes from the node's own Tag; for a status node, it comes from
    ''' its parent's Tag.
    ''' </summary>
    Public Sub TreeSelectionsChanged()

        RefreshFormState()

        If TreeView1.SelectedNodes.Count > 0 Then

            TreeView1.SelectedNodes(0).ExpandAll()

            ' Job nodes have no parent, and status nodes sit one level below them.
            If TreeView1.SelectedNodes(0).Parent Is Nothing Then
                ' chosen a job node
                ActiveJob = AppDataSet.Jobs.Where(Function(rows) rows.JobID = CInt(TreeView1.SelectedNodes(0).Tag)).FirstOrDefault
                DisplayJobDetails(ActiveJob)

                PanelReport.BringToFront()
            Else
                ActiveJob = AppDataSet.Jobs.Where(Function(rows) rows.JobID = CInt(TreeView1.SelectedNodes(0).Parent.Tag.ToString)).FirstOrDefault
                ' The Object tag is compared with strings, and the Failed node matches "Invalid".
                Select Case TreeView1.SelectedNodes(0).Tag
                    Case "Unsaved"
                        GridLabel.Text = " Unsaved Orders"
                        PanelOrders.BringToFront()

                        ShowOrders("JobID=" & ActiveJob.JobID & " AND SavedToSage=0 AND SaveToSageInvalid=0")

                        ' Edit is shown for unsaved and failed orders, Error Details only for
                        ' failed ones, and SaveToSageDate only for saved ones.
                        UltraGrid1.DisplayLayout.Bands(0).Columns("Edit").Hidden = False
                        UltraGrid1.DisplayLayout.Bands(0).Columns("Error Details").Hidden = True
                        UltraGrid1.DisplayLayout.Bands(0).Columns("SaveToSageDate").Hidden = True

                        ' Refits column widths to the visible rows after the set of shown columns
                        ' changes.
                        UltraGrid1.DisplayLayout.PerformAutoResizeColumns(False, Infragistics.Win.UltraWinGrid.PerformAutoSizeType.VisibleRows)


                    Case "Invalid"
                        GridLabel.Text = " Failed Orders (Could not save to Sage)"
                        PanelOrders.BringToFront()

                        ShowOrders("JobID=" & ActiveJob.JobID & " AND SavedToSage=0 AND SaveToSageInvalid=1")

                        UltraGrid1.DisplayLayout.Bands(0).Columns("Edit").Hidden = False
                        UltraGrid1.DisplayLayout.Bands(0).Columns("Error Details").Hidden = False
                        UltraGrid1.DisplayLayout.Bands(0).Columns("SaveToSageDate").Hidden = True


                        UltraGrid1.DisplayLayout.PerformAutoResizeColumns(False, Infragistics.Win.UltraWinGrid.PerformAutoSizeType.VisibleRows)


                    Case "Saved"
                        GridLabel.Text = " Saved Orders"
                        PanelOrders.BringToFront()

                        ShowOrders("JobID=" & ActiveJob.JobID & " AND SavedToSage=1 AND SaveToSageInvalid=0")

                        UltraGrid1.DisplayLayout.Bands(0).Columns("Edit").Hidden = True
                        UltraGrid1.DisplayLayout.Bands(0).Columns("Error Details").Hidden = True
                        UltraGrid1.DisplayLayout.Bands(0).Columns("SaveToSageDate").Hidden = False


                        UltraGrid1.DisplayLayout.PerformAutoResizeColumns(False, Infragistics.Win.UltraWinGrid.PerformAutoSizeType.VisibleRows)


                End Select

            End If
        Else
            ' With nothing selected, the orders panel goes behind the other panels.
            PanelOrders.SendToBack()
        End If

    End Sub

End Class
