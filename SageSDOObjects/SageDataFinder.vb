' Walks folder trees looking for Sage data folders, which it recognises by a setup.dta file, and
' records one entry per folder found. SearchCommonLocations clears Cancel and starts FindSage
' under the Sage subfolder of common application data, then under 32-bit Program Files. FindSage
' recurses through subfolders, raising SearchingPath for each folder it visits and DateFound for
' each new result. Results persists between searches, and a handler that sets Cancel stops any
' further descent.
Imports System.IO
Public Class SageDataFinder
    Public Class SageDataInfo
        Public Property Path As String
        Public Property Company As String
        Public Property Version As String
    End Class

    Public Property Cancel As Boolean = False
    Public Event SearchingPath(Path As String)
    Public Event DateFound(DataInfo As SageDataInfo)
    Public Property Results As New System.Collections.ObjectModel.ObservableCollection(Of SageDataInfo)

    Public Sub SearchCommonLocations()
        Cancel = False
        'Common location pre DB
        Dim Path As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        If Path <> "" Then
            Path = System.IO.Path.Combine(Path, "Sage")
            If Directory.Exists(Path) Then
                FindSage(Path)
            End If

        End If
        Path = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86)
        If Path <> "" Then
            Path = System.IO.Path.Combine(Path, "Sage")
            If Directory.Exists(Path) Then
                FindSage(Path)
            End If
        End If
    End Sub

    Public Sub FindSage(Path As String)
        ' Lets queued UI events run before each folder, so a handler can set Cancel mid-search.
        System.Windows.Forms.Application.DoEvents()
        If Cancel = False Then
            RaiseEvent SearchingPath(Path)
            Dim SetupFile As String = System.IO.Path.Combine(Path, "setup.dta")
            If File.Exists(SetupFile) Then
                ' Skips paths already in Results, so overlapping roots or repeated searches add no
                ' duplicates; the match is exact and case-sensitive.
                If Results.FirstOrDefault(Function(f) f.Path = Path) Is Nothing Then
                    Dim Sage As New Sage.SageConnector
                    Sage.CompanyPath = Path
                    Dim NewInfo As New SageDataInfo With {
                        .Path = Path,
                        .Company = Sage.GetCompanyNameFromSetupFile(SetupFile),
                        .Version = Sage.VersionName
                    }
                    Results.Add(NewInfo)
                    RaiseEvent DateFound(NewInfo)
                End If
            End If
            Dim DirList() As DirectoryInfo = Nothing
            Try
                With New IO.DirectoryInfo(Path)
                    ' If listing fails, for example when access is denied, DirList stays Nothing
                    ' and this branch is quietly skipped.
                    DirList = .GetDirectories
                End With
            Catch ex As Exception

            End Try
            If DirList IsNot Nothing Then
                For Each D As DirectoryInfo In DirList
                    Dim P As String = D.FullName.ToLower
                    ' The path is lowercased before testing, so "C:\Windows\Sage" is skipped
                    ' because it contains ":\windows".
                    Dim NotSkipped As Boolean = P.IndexOf(":\system volume information") = -1 And P.IndexOf("\onedrive") = -1 And P.IndexOf(":\recycler") = -1 And P.IndexOf(":\$") = -1 And P.IndexOf(":\inetpub") = -1 And P.IndexOf(":\windows") = -1 And P.IndexOf(":\winnt") = -1
                    If NotSkipped Then
                        FindSage(D.FullName)
                    End If
                Next
            End If
        End If

    End Sub
End Class
