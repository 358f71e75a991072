' Wraps an SDO engine chosen by the number in Version and hands out the workspace and record
' objects built from it, all reached through late binding on Object. The SDOEngine property is the
' hub. On first read it calls GetSageVersion, calls CreateSageDirectory when Version is positive,
' and constructs the engine type that matches Version from 10 to 30; for 17 and up a failed
' construction offers to download an installer. Workspace, LastError, IsRegistered, SelectCompany,
' ShowSageDialogs, CreateProject and CreateProjectStatus all go through that property, so
' whichever runs first while no engine exists triggers detection. Register picks a
' version-specific name pair from Version alone, and CreateObject hands out objects only while
' IsConnected is True.
Namespace Sage

    Partial Public Class SageConnector

#Region "Events"

        ''' <summary>
        ''' Declared with a delegate type rather than an inline signature, so handlers must match
        ''' ConnectionOpenedEventHandler.
        ''' </summary>
        Public Event ConnectionOpened As ConnectionOpenedEventHandler
        REM Occurs when the connection with Sage DB has been closed
        Public Event ConnectionClosed As ConnectionClosedEventHandler

#End Region

#Region "Member Variables"

        ''' <summary>
        ''' Backing store for the OdbcConnection property; this part of the class only stores and
        ''' returns it and never opens or closes it.
        ''' </summary>
        Private i_OdbcConnection As Data.Odbc.OdbcConnection = Nothing
        ''' <summary>
        ''' Typed as Object so each versioned SDOEngine class can sit in one field and be called
        ''' late-bound. It stays Nothing until the SDOEngine getter builds an engine, and that
        ''' Nothing is what makes the getter retry detection on the next read.
        ''' </summary>
        Private i_SDOEngine As Object
        ''' <summary>
        ''' Filled once by the Workspace getter and reused for the life of this instance.
        ''' </summary>
        Private i_Workspace As Object
        ''' <summary>
        ''' Public flag that gates CreateObject. While it is False, CreateObject returns Nothing
        ''' without touching the workspace or engine.
        ''' </summary>
        Public IsConnected As Boolean = False
        Private i_CompanyPath As String
        Private i_UserName As String
        Private i_Password As String

        Private i_SDOSerial As String = ""
        Private i_SDOActivationCode As String = ""

        ''' <summary>
        ''' Starts at 0. With 0, SDOEngine builds no engine and Register returns False, so a
        ''' positive value must be in place before either is useful.
        ''' </summary>
        Private i_Version As Integer = 0
        ''' <summary>
        ''' Starts as Accounts and is exposed read-only through the ProgramType property.
        ''' </summary>
        Private i_ProgramType As ProgramType = ProgramType.Accounts
        Private i_VersionName As String = ""

        Public LastException As System.Exception = Nothing
#End Region

#Region "Properties"

        ''' <summary>
        ''' The setter is public, but the SDOEngine getter calls GetSageVersion before reading this
        ''' value. A number set here beforehand only decides the engine type if that call leaves it
        ''' in place.
        ''' </summary>
        Public Property Version() As Integer
            Get
                Return i_Version
            End Get
            Set(ByVal value As Integer)
                i_Version = value
            End Set
        End Property

        Public ReadOnly Property ProgramType() As ProgramType
            Get
                Return i_ProgramType
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes UI on the workspace object. Touching this property therefore builds the
        ''' workspace, and the engine behind it, if neither exists yet. The late-bound value is
        ''' converted to Boolean on the way out.
        ''' </summary>
        Public Property ShowSageDialogs() As Boolean
            Get
                Return Workspace.UI
            End Get
            Set(ByVal value As Boolean)
                Workspace.UI = value
            End Set
        End Property

        Public ReadOnly Property VersionName() As String
            Get
                Return i_VersionName
            End Get
        End Property


        ''' <summary>
        ''' Lazily resolves the engine and caches it in i_SDOEngine. Once built, later reads skip
        ''' detection and return the same object. If no engine results, the field stays Nothing and
        ''' the whole sequence, GetSageVersion included, repeats on the next read. Example: Version
        ''' 0 skips CreateSageDirectory, matches no case and returns Nothing.
        ''' </summary>
        Public ReadOnly Property SDOEngine() As Object
            Get
                If i_SDOEngine Is Nothing Then

                    'Get Version
                    GetSageVersion()

                    ' The directory step is skipped for 0 or negative versions, which would not
                    ' match any engine case anyway.
                    If Version > 0 Then CreateSageDirectory()

                    ' Cases 10 to 16 construct the engine directly, so any construction exception
                    ' goes straight to the caller. Cases 17 to 30 wrap construction in a prompt.
                    ' Any value outside 10 to 30 matches nothing and leaves the engine Nothing.
                    Select Case Version
                        Case 10
                            i_SDOEngine = New SageDataObject100.SDOEngine
                        Case 11
                            i_SDOEngine = New SageDataObject110.SDOEngine
                        Case 12
                            i_SDOEngine = New SageDataObject120.SDOEngine
                        Case 13
                            i_SDOEngine = New SageDataObject130.SDOEngine
                        Case 14
                            i_SDOEngine = New SageDataObject140.SDOEngine
                        Case 15
                            i_SDOEngine = New SageDataObject150.SDOEngine
                        Case 16
                            i_SDOEngine = New SageDataObject160.SDOEngine

                        Case 17
                            ' On failure the user is asked whether to fetch the installer. Yes
                            ' opens the download and closes the application. No rethrows the
                            ' construction exception to the caller. Either way i_SDOEngine stays
                            ' Nothing.
                            Try
                                i_SDOEngine = New SageDataObject170.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 17(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 17 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 17") = MsgBoxResult.Yes Then
                                    ' Process.Start on a URL string hands it to the shell, which
                                    ' opens the default browser. The URL is the DownloadSite
                                    ' setting followed by a version-specific path, here
                                    ' "/product_files/Sage/SDOEngine170.exe".
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine170.exe")
                                    ' Application.Exit asks the message loops to close and then
                                    ' returns. The getter still runs the next line, so this read
                                    ' yields Nothing rather than an engine.
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    ' Reached when the user answers No. The original exception
                                    ' surfaces to whoever read SDOEngine.
                                    Throw ex
                                End If
                            End Try

                        ' Same prompt, download and rethrow pattern as case 17, with the number 18
                        ' in the message and installer path.
                        Case 18
                            Try
                                i_SDOEngine = New SageDataObject180.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 18(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 18 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 18") = MsgBoxResult.Yes Then
                                    ' The path differs from case 17 only in the version digits:
                                    ' "/product_files/Sage/SDOEngine180.exe".
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine180.exe")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 19
                            Try
                                i_SDOEngine = New SageDataObject190.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 19(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 19 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 19") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine190.exe")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 20
                            Try
                                i_SDOEngine = New SageDataObject200.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 20(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 20 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 20") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine200.exe")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 21
                            Try
                                i_SDOEngine = New SageDataObject210.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 21(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 21 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 21") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine210.exe")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 22
                            Try
                                i_SDOEngine = New SageDataObject220.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 22(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 22 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 22") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine220.exe")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 23
                            Try
                                i_SDOEngine = New SageDataObject230.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 23(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 23 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 23") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/SDOEngine230.exe")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        ' From 24 onward the download path ends in the bare version number, e.g.
                        ' DownloadSite followed by "/product_files/Sage/24", instead of an
                        ' SDOEngine file name.
                        Case 24
                            Try
                                i_SDOEngine = New SageDataObject240.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 24(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 24 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 24") = MsgBoxResult.Yes Then
                                    ' Same Yes path as earlier cases: open the page, request exit,
                                    ' then return Nothing from this read.
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/24")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    ' Answering No rethrows, leaving i_SDOEngine Nothing so the
                                    ' next read retries from GetSageVersion.
                                    Throw ex
                                End If
                            End Try

                        Case 25
                            Try
                                i_SDOEngine = New SageDataObject250.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 25(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 25 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 25") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/25")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 26
                            Try
                                i_SDOEngine = New SageDataObject260.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 26(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 26 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 26") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/26")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 27
                            Try
                                i_SDOEngine = New SageDataObject270.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 27(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 27 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 27") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/27")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 28
                            Try
                                i_SDOEngine = New SageDataObject280.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 28(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 28 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 28") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/28")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        Case 29
                            Try
                                i_SDOEngine = New SageDataObject290.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 29(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 29 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 29") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/29")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    Throw ex
                                End If
                            End Try

                        ' Highest version with an engine class here. A detected 31 or above falls
                        ' through the Select and leaves the engine Nothing.
                        Case 30
                            Try
                                i_SDOEngine = New SageDataObject300.SDOEngine
                            Catch ex As Exception
                                If MsgBox("There was a problem creating an instance of the Sage Data Objects 30(SDO) required to connect to this version of Sage, it could be the components have not been installed on this computer, would you like the application to open your default browser and download the Sage Data Objects 30 installer?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Sage Data Objects 30") = MsgBoxResult.Yes Then
                                    Diagnostics.Process.Start(My.Settings.DownloadSite + "/product_files/Sage/30")
                                    Application.Exit()
                                    Return Nothing
                                Else
                                    ' As in every wrapped case, declining the download passes the
                                    ' construction failure on unchanged.
                                    Throw ex
                                End If
                            End Try
                    End Select
                End If

                ' Returns either the cached engine, a newly built one, or Nothing when no case
                ' produced an engine.
                Return i_SDOEngine
            End Get

        End Property

        ''' <summary>
        ''' Plain pass-through to i_OdbcConnection. Assigning here does not link the connection to
        ''' the engine, workspace or IsConnected.
        ''' </summary>
        Public Property OdbcConnection() As System.Data.Odbc.OdbcConnection
            Get
                Return i_OdbcConnection
            End Get
            Set(ByVal value As System.Data.Odbc.OdbcConnection)
                i_OdbcConnection = value
            End Set
        End Property

        ''' <summary>
        ''' Reads LastError.Text from the engine late-bound. Because it goes through SDOEngine,
        ''' reading it with no engine yet starts version detection and construction.
        ''' </summary>
        Public ReadOnly Property LastError() As String
            Get
                Return SDOEngine.LastError.Text
            End Get
        End Property

        ''' <summary>
        ''' Adds a single workspace to the engine's Workspaces collection under a fixed name on
        ''' first use and caches it. Later reads return that same object without adding another.
        ''' </summary>
        Public ReadOnly Property Workspace() As Object
            Get
                If i_Workspace Is Nothing Then
                    i_Workspace = SDOEngine.Workspaces.Add("RenvozaOrderManager")
                End If

                Return i_Workspace
            End Get
        End Property
#End Region

#Region "Project Functions"


        ''' <summary>
        ''' Passes BasePath straight to the engine's SelectCompany and returns its string result. It
        ''' does not consult IsConnected, so it can run before any connection is flagged.
        ''' </summary>
        Public Function SelectCompany(ByVal BasePath As String) As String
            Return SDOEngine.SelectCompany(BasePath)
        End Function


#Region "Create Objects"

        ''' <summary>
        ''' RecordSetType is passed through unchanged to the workspace's CreateObject. The
        ''' IsConnected check comes first, so while it is False neither the workspace nor the engine
        ''' is created and the caller gets Nothing.
        ''' </summary>
        Public Function CreateObject(ByVal RecordSetType As String) As Object
            If IsConnected = True Then
                Return Workspace.CreateObject(RecordSetType)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Unlike CreateObject, this does not check IsConnected, so it builds the workspace, and
        ''' the engine, on demand.
        ''' </summary>
        Public Function CreateProjectStatus() As Object
            Return Workspace.CreateProjectStatus()
        End Function

        ''' <summary>
        ''' Also skips the IsConnected check and creates the workspace and engine if needed.
        ''' </summary>
        Public Function CreateProject() As Object
            Return Workspace.CreateProject()
        End Function

#End Region

#End Region

#Region "connect"

        ''' <summary>
        ''' Reads IsRegistered late-bound from the engine. The first read can therefore trigger
        ''' version detection and engine construction.
        ''' </summary>
        Public ReadOnly Property IsRegistered() As Boolean
            Get
                Return SDOEngine.IsRegistered
            End Get
        End Property

        ''' <summary>
        ''' Stored and returned as is. Register() below passes literal names and does not read this
        ''' field.
        ''' </summary>
        Public Property SDOSerial() As String
            Get
                Return i_SDOSerial
            End Get
            Set(ByVal value As String)
                i_SDOSerial = value
            End Set
        End Property

        ''' <summary>
        ''' Held alongside SDOSerial. Like it, it is not read by the parameterless Register in this
        ''' part of the class.
        ''' </summary>
        Public Property SDOActivationCode() As String
            Get
                Return i_SDOActivationCode
            End Get
            Set(ByVal value As String)
                i_SDOActivationCode = value
            End Set
        End Property

        ''' <summary>
        ''' Maps Version to a pair of version-suffixed names and returns the result of the
        ''' two-argument Register overload. It reads Version as it stands and never touches
        ''' SDOEngine, so it triggers no detection. Example: Version 26 falls in 24 To 30 and calls
        ''' Register("SDO_SERIAL_24", "SDO_ACTIVATION_24"). Example: Version 0 fails the guard and
        ''' returns False.
        ''' </summary>
        Public Function Register() As Boolean
            If Version > 0 Then
                Select Case Version
                    ' Versions 8 and 9 have name pairs here even though SDOEngine builds no engine
                    ' for them.
                    Case 8
                        Return Register("SDO_SERIAL_8", "SDO_ACTIVATION_8")

                    Case 9
                        Return Register("SDO_SERIAL_9", "SDO_ACTIVATION_9")

                    Case 10
                        Return Register("SDO_SERIAL_10", "SDO_ACTIVATION_10")

                    Case 11
                        Return Register("SDO_SERIAL_11", "SDO_ACTIVATION_11")

                    Case 12
                        Return Register("SDO_SERIAL_12", "SDO_ACTIVATION_12")

                    Case 13
                        Return Register("SDO_SERIAL_13", "SDO_ACTIVATION_13")

                    Case 14
                        Return Register("SDO_SERIAL_14", "SDO_ACTIVATION_14")

                    Case 15
                        Return Register("SDO_SERIAL_15", "SDO_ACTIVATION_15")

                    Case 16
                        Return Register("SDO_SERIAL_16", "SDO_ACTIVATION_16")

                    Case 17
                        Return Register("SDO_SERIAL_17", "SDO_ACTIVATION_17")

                    Case 18
                        Return Register("SDO_SERIAL_18", "SDO_ACTIVATION_18")

                    Case 19
                        Return Register("SDO_SERIAL_19", "SDO_ACTIVATION_19")

                    Case 20
                        Return Register("SDO_SERIAL_20", "SDO_ACTIVATION_20")

                    Case 21
                        Return Register("SDO_SERIAL_21", "SDO_ACTIVATION_21")

                    Case 22
                        Return Register("SDO_SERIAL_22", "SDO_ACTIVATION_22")

                    Case 23
                        Return Register("SDO_SERIAL_23", "SDO_ACTIVATION_23")

                    ' Every version from 24 through 30 shares the version-24 name pair, so a new
                    ' version in that range needs no extra case here.
                    Case 24 To 30
                        Return Register("SDO_SERIAL_24", "SDO_ACTIVATION_24")
                End Select
            End If

            ' Reached when Version is 0 or less, or outside 8 to 30. Callers get False without the
            ' overload being called.
            Return False
        End Function

#End Region

    End Class

End Namespace
