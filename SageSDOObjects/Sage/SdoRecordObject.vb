Namespace Sage
''' <summary>
''' Base class for wrappers over one late-bound SDO record object, shaped like Customer: the
''' record is held as SageObject, fields are read and written by name through the default
''' property, and Find searches on the fields set beforehand.
''' </summary>
Public Class SdoRecordObject

	Public SageObject As Object

	Public Sub New(ByVal SourceSageObject As Object)
		SageObject = SourceSageObject
	End Sub

	Default Public Property Field(ByVal FieldName As String) As Object
		Get
			Return SageObject.Fields.Item(FieldName).Value
		End Get
		Set(ByVal Value As Object)
			Try
				SageObject.Fields.Item(FieldName).Value = Value
			Catch ex As Exception
				Throw New Exception(String.Format("Failed to set Sage field ""{0}"" to the value of ""{1}""", FieldName, Value))
			End Try
		End Set
	End Property

	Public Function Find(ByVal PartialMatch As Boolean) As Boolean
		Return SageObject.Find(PartialMatch)
	End Function

End Class

''' <summary>
''' One stock item, wrapping a StockRecord that SageConnector has found, opened for edit or
''' put into add mode.
''' </summary>
Public Class Product
	Inherits SdoRecordObject

	Public Sub New(ByVal StockRecord As Object)
		MyBase.New(StockRecord)
	End Sub

End Class
End Namespace
