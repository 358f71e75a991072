''' <summary>
''' Lists in ListView1 the Sage company folders that SageDataFinder finds in the common
''' locations; each item's text is the folder path. Cancel stops the search and closes.
''' </summary>
Public Class SearchForSage

    Private WithEvents Finder As New SageDataFinder

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SearchForSage_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Finder.SearchCommonLocations()
        LblSearching.Text = ListView1.Items.Count & " Sage data folder(s) found"
    End Sub

    Private Sub Finder_SearchingPath(Path As String) Handles Finder.SearchingPath
        LblSearching.Text = Path
    End Sub

    Private Sub Finder_DateFound(DataInfo As SageDataFinder.SageDataInfo) Handles Finder.DateFound
        ListView1.Items.Add(New ListViewItem(New String() {DataInfo.Path, DataInfo.Company, DataInfo.Version}))
    End Sub

    Private Sub SearchForSage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Finder.Cancel = True
    End Sub

End Class
