' Lists the scheduled tasks that launch this program and writes user changes back to the task
' scheduler. Each task appears as a tree node, with one checkbox child per row of the
' application's Jobs table. Checking a job rebuilds the task's command line from "/JobID " pieces,
' and loading reads that same format back to set the checkboxes. Each save re-applies the account
' from the user and password boxes, so creating, editing and checking first pass the credential
' check. A flag keeps checkbox events from saving while the form fills the tree itself.
Imports Edanmo.TaskScheduler
Imports Infragistics.Win.UltraWinTree

Public Class Scheduler

    ''' <summary>
    ''' Each lookup by name returns a Task that the caller disposes once it has finished with it.
    ''' </summary>
    Private Tasks As New TaskCollection()
    ''' <summary>
    ''' Stays False while Scheduler_Load sets the initial checkbox states, so BeforeCheck and
    ''' AfterCheck neither prompt nor save during loading.
    ''' </summary>
    Dim DoCheckChangeAction As Boolean = False

    Private Sub Scheduler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load tasks into list
        TxtUser.Text = System.Environment.MachineName & "\" & System.Environment.UserName

        UltraTree1.Nodes.Clear()
        For Each key As String In Tasks
            Dim Task As Task = Tasks(key)
            ' Only tasks whose application path begins with this executable are listed, ignoring
            ' case.
            If Task.ApplicationName.StartsWith(Application.ExecutablePath, StringComparison.OrdinalIgnoreCase) = True Then
                Dim Node As UltraTreeNode = UltraTree1.Nodes.Add(key, key)
                For Each dr As DataDataSet.JobsRow In MainModule.AppDataSet.Jobs.Rows
                    ' The child key joins the task name and the job name, so two tasks listing the
                    ' same jobs still get distinct keys. The job ID kept in Tag is what AfterCheck
                    ' writes into the command line.
                    Dim aNode As UltraTreeNode = Node.Nodes.Add(key & dr.JobName, dr.JobName)
                    aNode.Tag = dr.JobID
                    aNode.Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
                    ' The trailing space keeps IDs from matching as prefixes. With "/3 /17 ", job
                    ' 3 finds "/3 ", but job 1 does not match because "/1 " never occurs.
                    If Task.CommandLine.Contains("/" & dr.JobID & " ") = True Then
                        aNode.CheckedState = CheckState.Checked
                    Else
                        aNode.CheckedState = CheckState.Unchecked
                    End If
                Next
                Node.Expanded = True
            End If
            ' The task is disposed whether or not it was shown.
            Task.Dispose()
        Next
        DoCheckChangeAction = True
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If HasCredentials() = False Then Exit Sub
        Dim strName As String = InputBox("Type the task name", "New Task", "New Task")
        If strName.Trim = "" Then Exit Sub
        ' Check whether a task with this name already exists
        Try
            ' The lookup is the existence test. If it returns, the name is taken; any exception
            ' falls into the Catch, which treats the name as free.
            Dim task As Task = Tasks(strName)
            MsgBox("A task called """ & strName & """ already exists, please choose a different name!", MsgBoxStyle.Exclamation, "Cannot Create Task")
            task.Dispose()
        Catch ex As Exception
            ' Doesn't exist, so we can add it
            Try
                ' Create a new task
                Dim task As Task = Tasks.Add(strName, "Sage Order Importer")
                With task
                    .ApplicationName = Application.ExecutablePath
                    .Comment = "Sage Order Importer Task"

                    ' Adds a new trigger
                    Dim t As Trigger = .Triggers.Add()

                    With t
                        ' Starts as a daily trigger from the current time, which the user can
                        ' change on the properties page shown after saving.
                        .TriggerType = Trigger.Types.EveryDay
                        .BeginDay = Now()
                        .StartTime = Now()
                        .Flags = Trigger.TriggerFlags.None
                    End With

                    ' Set account information from the credentials entered
                    task.SetAccountInfo(TxtUser.Text, TxtPassword.Text)

                    ' Save task to disk
                    Try
                        ' Saves before showing properties. If either step fails, only a message
                        ' appears, and the node below is still added.
                        task.Save()

                        ' Now display properties page
                        .ShowProperties()
                    Catch ex2 As Exception
                        MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "Error")
                    End Try
                End With
                ' The new job nodes start unchecked and no command line is set here. Setting no
                ' CheckedState fires no check events, so the first checkbox the user ticks writes
                ' it.
                Dim Node As UltraTreeNode = UltraTree1.Nodes.Add(strName, strName)
                For Each dr As DataDataSet.JobsRow In MainModule.AppDataSet.Jobs.Rows
                    Dim aNode As UltraTreeNode = Node.Nodes.Add(strName & dr.JobName, dr.JobName)
                    aNode.Tag = dr.JobID
                    aNode.Override.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.CheckBox
                Next
                Node.Selected = True
                Node.Expanded = True
                Node.BringIntoView()
                task.Dispose()

            Catch ex2 As Exception
                MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "Error")
            End Try
        End Try


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If UltraTree1.SelectedNodes.Count > 0 Then
            Dim Node As UltraTreeNode
            ' The tree has two levels, so a selected job node resolves to its parent, whose text
            ' is the task name.
            If UltraTree1.SelectedNodes(0).Level = 0 Then
                Node = UltraTree1.SelectedNodes(0)
            Else
                Node = UltraTree1.SelectedNodes(0).Parent
            End If
            If MsgBox("Are you sure you want to remove """ & Node.Text & """?", MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.Yes Then
                ' Removal goes by the node text and asks only for confirmation, not credentials.
                Tasks.Remove(Node.Text)
                Node.Remove()
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        EditTask()
    End Sub

    ''' <summary>
    ''' Checks run in order: the user is not blank, the password is not blank, and the two password
    ''' boxes match. A mismatch clears both boxes, and True comes only when all three pass.
    ''' </summary>
    Function HasCredentials() As Boolean
        If TxtUser.Text.Trim = "" Then
            MsgBox("Please provide the windows machine\user details", MsgBoxStyle.Exclamation, "User Credentials")
            TxtUser.Focus()
            Return False
        ElseIf TxtPassword.Text.Trim = "" Then
            MsgBox("Please provide the user password", MsgBoxStyle.Exclamation, "User Credentials")
            TxtPassword.Focus()
            Return False
        ElseIf TxtPassword.Text <> TxtConfirnPassword.Text Then
            MsgBox("The passwords do not match", MsgBoxStyle.Exclamation, "User Credentials")
            TxtPassword.Text = ""
            TxtConfirnPassword.Text = ""
            TxtPassword.Focus()
            Return False
        Else
            Return True
        End If
    End Function
    Sub EditTask()
        ' Get selected task and display properties page
        If UltraTree1.SelectedNodes.Count > 0 Then
            If HasCredentials() = False Then Exit Sub
            Dim Node As UltraTreeNode
            If UltraTree1.SelectedNodes(0).Level = 0 Then
                Node = UltraTree1.SelectedNodes(0)
            Else
                Node = UltraTree1.SelectedNodes(0).Parent
            End If
            With Tasks(Node.Text)
                ' After the properties page closes, the node takes the task's current Name. The
                ' entered account is then re-applied and saved, and a save failure is reported
                ' rather than thrown.
                .ShowProperties(Me)
                Node.Text = .Name

                ' Set account information from the credentials entered
                .SetAccountInfo(TxtUser.Text, TxtPassword.Text)
                Try
                    .Save()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                End Try
                .Dispose()
            End With
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Reports OK to a caller that shows this form as a dialog.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub UltraTree1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraTree1.DoubleClick
        If UltraTree1.SelectedNodes.Count > 0 Then EditTask()
    End Sub

    Private Sub UltraTree1_BeforeCheck(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.BeforeCheckEventArgs) Handles UltraTree1.BeforeCheck
        If DoCheckChangeAction = True Then
            If HasCredentials() = False Then
                ' Cancelling stops the checkbox change, so AfterCheck never saves a task without
                ' credentials.
                e.Cancel = True
            Else
                Dim Node As UltraTreeNode
                If e.TreeNode.Level = 0 Then
                    Node = e.TreeNode
                Else
                    Node = e.TreeNode.Parent
                End If

                Dim task As Task = Tasks(Node.Text)
                ' Replaces the user box with the task's own account. AfterCheck then saves that
                ' user together with the typed password.
                TxtUser.Text = task.GetAccountInfo
                task.Dispose()
            End If
        End If
    End Sub

    Private Sub UltraTree1_AfterCheck(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree1.AfterCheck
        If DoCheckChangeAction = True Then

            ' Assumes the checked node is a job under a task node.
            Dim ParentName As String = e.TreeNode.Parent.Text
            Dim task As Task = Tasks(ParentName)

            Dim s As String = ""

            ' Rebuilds the whole command line from every sibling checkbox, not just the one
            ' changed. For example, jobs 3 and 17 checked gives "/3 /17 ", and with none checked
            ' it is empty.
            For Each Node As UltraTreeNode In e.TreeNode.Parent.Nodes
                If Node.CheckedState = CheckState.Checked Then s &= "/" & Node.Tag & " "
            Next

            task.CommandLine = s

            ' Re-set account information from the credentials entered
            task.SetAccountInfo(TxtUser.Text, TxtPassword.Text)

            ' Save task to disk
            Try
                task.Save()
            Catch ex2 As Exception
                MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "Error")
            End Try


            task.Dispose()
        End If
    End Sub

    Private Sub UltraTree1_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree1.AfterSelect
        ' Selecting either a task or one of its jobs shows that task's account in the user box.
        If e.NewSelections.Count > 0 Then
            Dim Node As UltraTreeNode
            If e.NewSelections(0).Level = 0 Then
                Node = e.NewSelections(0)
            Else
                Node = e.NewSelections(0).Parent
            End If
            Dim task As Task = Tasks(Node.Text)
            TxtUser.Text = task.GetAccountInfo
            task.Dispose()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://support.microsoft.com/default.aspx?scid=kb;%5BLN%5D;310715")
    End Sub
End Class
