Imports System.Xml
Imports BrabeViaControls.frmErrorViewer
Imports System.Security.Permissions


Module ErrorHandlers

	#Region " Public Methods "


	Public Sub RaiseError(ByVal Ex As Exception)
        Dim StkTarce As New StackTrace
        Dim Mthd As Reflection.MethodBase = StkTarce.GetFrame(1).GetMethod

        Call LogErrorInEventLog("Error In:" & Mthd.Name, Ex.Message, Ex.StackTrace)
        ' With no progress form the error is only logged and nothing is shown.
        If (Progress.Form Is Nothing = False) Then
            MsgBox(Ex.Message, MsgBoxStyle.Exclamation, "Error")
        End If
	End Sub

	Public Sub RaiseError(ByVal Message As String)
        Dim StkTarce As New StackTrace
        Dim Mthd As Reflection.MethodBase = StkTarce.GetFrame(1).GetMethod

		' Without an exception, the method name fills both the title and the message, and the
		' given text takes the stack trace slot.
		Call LogErrorInEventLog("Error In:" & Mthd.Name, "Error In:" & Mthd.Name, Message)
        If (Progress.Form Is Nothing = False) Then
            MsgBox("Error In:" & Mthd.Name & vbNewLine & vbNewLine & Message, MsgBoxStyle.Exclamation, "Error")
        End If
	End Sub


	Public Sub RaiseError(ByVal Ex As Exception, ByVal Title As String)

        Call LogErrorInEventLog(Title, Ex.Message, Ex.StackTrace)
        If (Progress.Form Is Nothing = False) Then
            MsgBox(Ex.Message, MsgBoxStyle.Exclamation, Title)
        End If
	End Sub

	Public Sub RaiseError(ByVal Message As String, ByVal Title As String)

        ' The stack trace slot is left empty here.
        Call LogErrorInEventLog(Title, Message, "")
        If (Progress.Form Is Nothing = False) Then
            MsgBox(Message, MsgBoxStyle.Exclamation, Title)
        End If
	End Sub


	Public Sub RaiseHtmlError(ByVal StatusCode As Integer, ByVal StatusLine As String, ByVal BodyStr As String)
        Dim StkTarce As New StackTrace
        Dim Mthd As Reflection.MethodBase = StkTarce.GetFrame(1).GetMethod

        Call LogErrorInEventLog("Remote Server Error In: " & Mthd.Name, "Http Code: " & StatusCode & ", Http Message: " & StatusLine, BodyStr)
        If (Progress.Form Is Nothing = False) Then
            Dim HtmlError As HtmlErrorReport
            HtmlError = New HtmlErrorReport
            HtmlError.Text = "Remote Server Error: " & StatusCode & " " & StatusLine
            ' The server's response body is shown as a page in a modal dialog owned by MyMainForm.
            HtmlError.WebBrowser1.DocumentText = BodyStr
            HtmlError.ShowDialog(MyMainForm)
        End If
	End Sub

	Public Sub RaiseChilkatXmlError(ByVal XmlCode As String, ByVal Title As String)
        Dim ErrMsg As String = Title
        Dim ErrDoc As XmlDocument
        Dim ErrNodes As XmlNodeList
        Dim Node As XmlNode

        ErrDoc = New XmlDocument
        ' LoadXml throws on text that is not well-formed XML, before anything is logged or shown.
        ErrDoc.LoadXml(XmlCode)
        ErrNodes = ErrDoc.GetElementsByTagName("error")
        ' The inner text of each error element, at any depth, is appended on its own line after
        ' the title.
        For Each Node In ErrNodes
            ErrMsg = ErrMsg & vbNewLine & Node.InnerText
        Next

        Dim StkTarce As New StackTrace
        Dim Mthd As Reflection.MethodBase = StkTarce.GetFrame(1).GetMethod

        Call LogErrorInEventLog("Error In:" & Mthd.Name, "Error In:" & Mthd.Name, ErrMsg)
        If (Progress.Form Is Nothing = False) Then
            MsgBox(ErrMsg, MsgBoxStyle.Exclamation, Title)
        End If
	End Sub

	#End Region

	#Region " Event Log "

	Public Sub LogErrorInEventLog(ByVal Ex As Exception)
		LogEvent("Application Error", Ex.Message, Ex.StackTrace, EventLogEntryType.Error)
	End Sub

	Public Sub LogErrorInEventLog(ByVal Title As String, ByVal Message As String, ByVal StackTrace As String)
		LogEvent(Title, Message, StackTrace, EventLogEntryType.Error)
	End Sub

	Public Sub LogErrorInEventLog(ByVal Title As String, ByVal Message As String)
		LogEvent(Title, Message, "", EventLogEntryType.Error)
	End Sub

	Public Sub LogWarningInEventLog(ByVal Title As String, ByVal Message As String, ByVal StackTrace As String)
		LogEvent(Title, Message, StackTrace, EventLogEntryType.Warning)
	End Sub


	Public Sub LogEvent(ByVal Title As String, ByVal Message As String, ByVal StackTrace As String, ByVal EntryType As EventLogEntryType)

		' LoadData runs first only when both the Events and Jobs tables are empty.
		If AppDataSet.Events.Count = 0 And AppDataSet.Jobs.Count = 0 Then
			Call LoadData()
		End If

		' The last argument is True only for Error entries; warnings pass False.
		AppDataSet.Events.AddEventsRow(Date.Now, Title, Message, StackTrace, EntryType = EventLogEntryType.Error)
	End Sub
	#End Region

End Module
