' Constants giving this grid library's assembly identity: the allowed name prefixes, the resource
' base name, product and description text, build configuration, and fully qualified names for its
' design-time assemblies.
#Region "AssemblyRef Class"
Friend Class AssemblyRef

#Region "Private consts/Shared vars"

	Private Const AssemblyPrefix As String = "Pelvalio"

	''' <summary>
	''' Reuses the private prefix constant, so this list and AssemblyPrefix cannot drift apart.
	''' </summary>
	Friend Shared ReadOnly AllowedAssemblyPrefixes() As String = {"Infragistics", AssemblyPrefix}

	Public Const BaseResourceName As String = "Infragistics.Win.UltraWinGrid.strings"
#End Region

#Region "Public consts"

	''' <summary>
	''' Fully qualified assembly names, with version, culture and public key token, in the form
	''' Assembly.Load accepts.
	''' </summary>
	Public Const Design As String = "Pelvalio.Win.v8.3.Design, Version=8.3" & _
		".20083.2059, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb"


	Public Const FormulaBuilderDesign As String = "Pelvalio.Win.UltraWinCalcManager.v8.3.FormulaBuilder, Version=8.3" & _
		".20083.2059, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb"


#End Region

#Region "Internal Consts/Shared vars"

	''' <summary>
	''' Same value as AssemblyName, but kept as a separate constant.
	''' </summary>
	Friend Const BinderAssemblyName As String = "Pelvalio.Win.UltraWinGrid.v8.3"
	Friend Const AssemblyName As String = "Pelvalio.Win.UltraWinGrid.v8.3"

	Friend Const AssemblyProduct As String = "Pelvalio.Win.UltraWinGrid"
	Friend Const AssemblyDescriptionBase As String = "Infragistics UltraGrid control class library"

	Friend Const Configuration As String = "Release"
	''' <summary>
	''' Empty, so concatenating it adds nothing.
	''' </summary>
	Friend Const ProductTitleSuffix As String = ""

#End Region

End Class
#End Region
