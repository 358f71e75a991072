Imports Infragistics.Win.UltraWinTree

''' <summary>
''' Lists the jobs of a data set, each as a ticked node, for Backup and Restore to pick from.
''' </summary>
Public Class BackupOptions

    ''' <summary>
    ''' Backup reads each ticked job's ID from the node's DataKey, Restore from its Tag.
    ''' </summary>
    Public Sub New(ByVal Data As DataDataSet, ByVal IsBackup As Boolean)
        InitializeComponent()
        For Each Job As DataDataSet.JobsRow In Data.Jobs
            Dim Node As UltraTreeNode = UltraTree1.Nodes.Add(CStr(Job.JobID), Job.JobName)
            Node.Override.NodeStyle = NodeStyle.CheckBox
            Node.CheckedState = CheckState.Checked
            If IsBackup Then
                Node.DataKey = Job.JobID
            Else
                Node.Tag = Job.JobID
            End If
        Next
    End Sub

End Class
