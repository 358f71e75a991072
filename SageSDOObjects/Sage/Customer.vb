Option Explicit On
Option Infer On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data


Namespace Sage
''' <summary>
''' Wraps one customer record held as a late-bound COM object. Every member access on SageObject is
''' resolved at run time, so a misspelled field or member name compiles and fails only when that
''' code runs.
''' </summary>
Public Class Customer
	''' <summary>
	''' Public and reassignable. All properties act on whatever object is held here at the moment of
	''' the call.
	''' </summary>
	Public SageObject As Object

	''' <summary>
	''' Stores the COM object as given, with no check. A Nothing argument is accepted here and fails
	''' only at the first property or method that reaches into SageObject.
	''' </summary>
	Sub New(ByVal SourceSageObject As Object)
		SageObject = SourceSageObject
	End Sub
	''' <summary>
	''' Saves the record by calling the COM object's Update and returns its result coerced to
	''' Boolean.
	''' </summary>
	Public Function Update() As Boolean
		' The call is late-bound and not wrapped. An error raised by the COM Update reaches the
		' caller unchanged, unlike the rewrapped exception from the Field setter. Values set
		' earlier through the properties are already on the COM object when this runs, and the
		' cached Fields list is left as it was.
		Return SageObject.Update
	End Function
	''' <summary>
	''' Default property, so customer("NAME") is the same as customer.Field("NAME"). The name is
	''' handed to the COM Fields collection exactly as given.
	''' </summary>
	Default Property Field(ByVal FieldName As String) As Object
		Get
			' Reads are not wrapped. An unknown field name surfaces as whatever error the COM
			' Fields collection raises, unlike the setter below.
			Return SageObject.Fields.Item(FieldName).Value
		End Get
		Set(ByVal Value As Object)
			' Each write goes straight to the COM field through late binding. Nothing is buffered
			' in this class, so when one write fails, the writes made before it stay in place.
			Try
				' Value arrives boxed as the calling property's type: Boolean properties hand over
				' a Byte, date properties a Date and numeric properties their own type. Any
				' conversion to the field's stored type is left to the COM side.
				SageObject.Fields.Item(FieldName).Value = Value
			Catch ex As Exception
				' Every typed setter funnels through here, so any COM rejection reaches the caller
				' as this plain Exception. Only the field name and the value given are passed on
				' in its message.
				Throw New Exception(String.Format("Failed to set Sage field ""{0}"" to the value of ""{1}""", FieldName, Value))
			End Try
		End Set
	End Property

	''' <summary>
	''' Stays Nothing until the first read of Fields. No shown code sets it back to Nothing, so once
	''' filled it lasts for the life of the instance.
	''' </summary>
	Private _Fields As String()

	''' <summary>
	''' Cached view of the field names. GetFieldList is the uncached form and is what fills this on
	''' first use.
	''' </summary>
	Public ReadOnly Property Fields As String()
		Get
			' The list is read once per instance and then reused. Fields added to the record later
			' are not picked up, and replacing SageObject leaves this list describing the earlier
			' object.
			If _Fields Is Nothing Then _Fields = GetFieldList()
			' The cached array itself is returned, so a caller that writes into it changes what
			' every later read of Fields sees.
			Return _Fields
		End Get
	End Property
	''' <summary>
	''' Re-reads the COM field collection on every call, in the collection's own order. An empty
	''' collection gives an empty array, not Nothing.
	''' </summary>
	Public Function GetFieldList() As String()
		' Names are gathered into a growable list because the field count is known only after the
		' COM collection has been enumerated.
		Dim t As New List(Of String)
		' Under Option Infer, objField takes the element type of the late-bound collection, which
		' is Object, so the Name lookup in the next line is also resolved at run time.
		For Each objField In SageObject.Fields
			' Each Name value is converted to String as it is added. For a record whose fields
			' come back as ACCOUNT_REF, NAME and BALANCE in that order, the result is a
			' three-element array in that same order.
			t.Add(objField.Name)
		Next
		' ToArray copies the list, so each call returns a new array that callers can change
		' without touching the cache held by Fields.
		Return t.ToArray
	End Function
	''' <summary>
	''' Calls GetFieldList rather than Fields, so every call enumerates the COM collection again.
	''' The table can therefore list fields that the cached Fields array lacks.
	''' </summary>
	Public Function GetFieldListAsDataTable(ByVal TableName As String) As DataTable
		' Held as Object, so the loop below is late-bound and each element is cast to String as it
		' is read.
		Dim t As Object = GetFieldList()
		' A new table is built on each call and handed to the caller. Changing its rows does not
		' reach the COM record.
		Dim d As New DataTable(TableName)
		' Added without a type, so the column holds String values. One row is added per field
		' name, in list order, with duplicates kept.
		d.Columns.Add("FieldName")
		' With three field names the loop runs three times and returns a table of three rows, each
		' holding one name in the FieldName column. An empty list gives a table that has the
		' column and no rows.
		For Each r As String In t
			' NewRow gives a row with the table's schema that is not yet part of the table; it
			' joins the table only when Rows.Add runs.
			Dim dr = d.NewRow
			dr("FieldName") = r
			d.Rows.Add(dr)
		Next
		' AcceptChanges is never called, so every row in the returned table is in the Added state.
		Return d
	End Function
	''' <summary>
	''' Every typed property follows one pattern: the getter reads Field with a literal field name
	''' and converts the result, and the setter writes through Field. Each get and each set is a
	''' separate COM round trip, and no value is cached.
	''' </summary>
	Public Property AccountManager() As String
		Get
			' Getters cast the raw field value with CType. A value that cannot convert to the
			' property type throws here as a cast error, not as the wrapped setter exception.
			Return CType(Field("ACCOUNT_MANAGER"), String)
		End Get
		Set(ByVal Value As String)
			' A String set to Nothing is passed on as Nothing. What the COM field does with it is
			' decided there, and any refusal comes back as the wrapped exception from Field.
			Field("ACCOUNT_MANAGER") = Value
		End Set
	End Property
	Public Property AccountOnHold() As Boolean
		Get
			' Any non-zero stored value reads as True, so a stored 1 or 2 both give True and only
			' 0 gives False.
			Return Convert.ToBoolean(Field("ACCOUNT_ON_HOLD"))
		End Get
		Set(ByVal Value As Boolean)
			' Flag fields are written as a Byte: True is stored as 1 and False as 0.
			Field("ACCOUNT_ON_HOLD") = Convert.ToByte(Value)
		End Set
	End Property
	''' <summary>
	''' A boxed Date converts directly. A stored value that is neither a Date nor a string that
	''' parses as one throws InvalidCastException. If the field reads back as Nothing, CType yields
	''' Date's default of midnight on 1 January of year 1 rather than an error.
	''' </summary>
	Public Property AccountOpened() As Date
		Get
			Return CType(Field("ACCOUNT_OPENED"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("ACCOUNT_OPENED") = Value
		End Set
	End Property
	Public Property AccountRef() As String
		Get
			Return CType(Field("ACCOUNT_REF"), String)
		End Get
		Set(ByVal Value As String)
			Field("ACCOUNT_REF") = Value
		End Set
	End Property
	''' <summary>
	''' CType to Integer rounds a fractional stored value to the nearest integer, with ties going to
	''' the even one: 2.5 reads as 2, 3.5 as 4 and 2.6 as 3. A value beyond the Integer range throws
	''' OverflowException.
	''' </summary>
	Public Property AccountStatus() As Integer
		Get
			Return CType(Field("ACCOUNT_STATUS"), Integer)
		End Get
		Set(ByVal Value As Integer)
			' The Integer is handed over whole, and no range is checked here. A value the COM
			' field cannot hold fails only inside the Field setter, as the wrapped exception.
			Field("ACCOUNT_STATUS") = Value
		End Set
	End Property
	Public Property AccountType() As Integer
		Get
			Return CType(Field("ACCOUNT_TYPE"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("ACCOUNT_TYPE") = Value
		End Set
	End Property
	Public Property Address1() As String
		Get
			Return CType(Field("ADDRESS_1"), String)
		End Get
		Set(ByVal Value As String)
			Field("ADDRESS_1") = Value
		End Set
	End Property
	Public Property Address2() As String
		Get
			Return CType(Field("ADDRESS_2"), String)
		End Get
		Set(ByVal Value As String)
			Field("ADDRESS_2") = Value
		End Set
	End Property
	Public Property Town() As String
		Get
			' The postal fields are numbered, not named: ADDRESS_3 holds the town, ADDRESS_4 the
			' county and ADDRESS_5 the post code. The DEL_ADDRESS fields use the same numbering.
			Return CType(Field("ADDRESS_3"), String)
		End Get
		Set(ByVal Value As String)
			Field("ADDRESS_3") = Value
		End Set
	End Property
	Public Property County() As String
		Get
			Return CType(Field("ADDRESS_4"), String)
		End Get
		Set(ByVal Value As String)
			Field("ADDRESS_4") = Value
		End Set
	End Property
	Public Property PostCode() As String
		Get
			Return CType(Field("ADDRESS_5"), String)
		End Get
		Set(ByVal Value As String)
			Field("ADDRESS_5") = Value
		End Set
	End Property
	Public Property Analysis1() As String
		Get
			Return CType(Field("ANALYSIS_1"), String)
		End Get
		Set(ByVal Value As String)
			Field("ANALYSIS_1") = Value
		End Set
	End Property
	Public Property Analysis2() As String
		Get
			Return CType(Field("ANALYSIS_2"), String)
		End Get
		Set(ByVal Value As String)
			Field("ANALYSIS_2") = Value
		End Set
	End Property
	Public Property Analysis3() As String
		Get
			Return CType(Field("ANALYSIS_3"), String)
		End Get
		Set(ByVal Value As String)
			Field("ANALYSIS_3") = Value
		End Set
	End Property
	''' <summary>
	''' Typed Integer rather than Boolean, so unlike the flag properties it is neither read through
	''' Convert.ToBoolean nor written as a Byte.
	''' </summary>
	Public Property Bacs() As Integer
		Get
			Return CType(Field("BACS"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("BACS") = Value
		End Set
	End Property
	Public Property BacsReference() As String
		Get
			Return CType(Field("BACS_REFERENCE"), String)
		End Get
		Set(ByVal Value As String)
			Field("BACS_REFERENCE") = Value
		End Set
	End Property
	''' <summary>
	''' Double getters accept any numeric value the COM field returns, including a Decimal, and
	''' widen it: a stored 125.5 reads back as 125.5. A Nothing value reads as 0.
	''' </summary>
	Public Property Balance() As Double
		Get
			Return CType(Field("BALANCE"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("BALANCE") = Value
		End Set
	End Property
	Public Property BuildSocietyRef() As String
		Get
			' Two spellings are in play: this field is BUILD_SOCIETY_REF, while the next property
			' maps to BUILDING_SOCIETY.
			Return CType(Field("BUILD_SOCIETY_REF"), String)
		End Get
		Set(ByVal Value As String)
			Field("BUILD_SOCIETY_REF") = Value
		End Set
	End Property
	Public Property BuildSociety() As Integer
		Get
			Return CType(Field("BUILDING_SOCIETY"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("BUILDING_SOCIETY") = Value
		End Set
	End Property
	''' <summary>
	''' Convert.ToBoolean on Nothing returns False, so an empty flag reads the same as a stored 0. A
	''' String value other than True or False throws FormatException.
	''' </summary>
	Public Property CanApplyCharges() As Boolean
		Get
			Return Convert.ToBoolean(Field("CAN_APPLY_CHARGES"))
		End Get
		Set(ByVal Value As Boolean)
			Field("CAN_APPLY_CHARGES") = Convert.ToByte(Value)
		End Set
	End Property
	Public Property ContactName() As String
		Get
			Return CType(Field("CONTACT_NAME"), String)
		End Get
		Set(ByVal Value As String)
			Field("CONTACT_NAME") = Value
		End Set
	End Property
	Public Property CountryCode() As String
		Get
			Return CType(Field("COUNTRY_CODE"), String)
		End Get
		Set(ByVal Value As String)
			Field("COUNTRY_CODE") = Value
		End Set
	End Property
	''' <summary>
	''' Distinct from DateCreditAppReceived further down. This property maps to CREDIT_APP_RECEIVED
	''' and is read as an Integer, while that one maps to DATE_CREDIT_APP_RECEIVED and is read as a
	''' Date.
	''' </summary>
	Public Property CreditAppReceived() As Integer
		Get
			Return CType(Field("CREDIT_APP_RECEIVED"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("CREDIT_APP_RECEIVED") = Value
		End Set
	End Property
	Public Property CreditAppliedFor() As Date
		Get
			Return CType(Field("CREDIT_APPLIED_FOR"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("CREDIT_APPLIED_FOR") = Value
		End Set
	End Property
	''' <summary>
	''' The BF and CF pairs for credit, invoice and payment are each separate stored fields. This
	''' class derives none of them from the monthly values, and writing one leaves the others
	''' unchanged.
	''' </summary>
	Public Property CreditBf() As Double
		Get
			Return CType(Field("CREDIT_BF"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_BF") = Value
		End Set
	End Property
	Public Property CreditBureau() As Integer
		Get
			Return CType(Field("CREDIT_BUREAU"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("CREDIT_BUREAU") = Value
		End Set
	End Property
	Public Property CreditCardNo() As String
		Get
			Return CType(Field("CREDIT_CARD_NO"), String)
		End Get
		Set(ByVal Value As String)
			Field("CREDIT_CARD_NO") = Value
		End Set
	End Property
	Public Property CreditCf() As Double
		Get
			Return CType(Field("CREDIT_CF"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_CF") = Value
		End Set
	End Property
	Public Property CreditLimit() As Double
		Get
			Return CType(Field("CREDIT_LIMIT"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_LIMIT") = Value
		End Set
	End Property
	Public Property CreditMth1() As Double
		Get
			Return CType(Field("CREDIT_MTH1"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH1") = Value
		End Set
	End Property
	''' <summary>
	''' The monthly properties follow field-name order, so months 10 to 12 come before month 2. MTH1
	''' to MTH12 give twelve values each for credit, invoice and payment.
	''' </summary>
	Public Property CreditMth10() As Double
		Get
			Return CType(Field("CREDIT_MTH10"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH10") = Value
		End Set
	End Property
	Public Property CreditMth11() As Double
		Get
			Return CType(Field("CREDIT_MTH11"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH11") = Value
		End Set
	End Property
	Public Property CreditMth12() As Double
		Get
			Return CType(Field("CREDIT_MTH12"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH12") = Value
		End Set
	End Property
	Public Property CreditMth2() As Double
		Get
			Return CType(Field("CREDIT_MTH2"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH2") = Value
		End Set
	End Property
	Public Property CreditMth3() As Double
		Get
			Return CType(Field("CREDIT_MTH3"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH3") = Value
		End Set
	End Property
	Public Property CreditMth4() As Double
		Get
			Return CType(Field("CREDIT_MTH4"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH4") = Value
		End Set
	End Property
	Public Property CreditMth5() As Double
		Get
			Return CType(Field("CREDIT_MTH5"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH5") = Value
		End Set
	End Property
	Public Property CreditMth6() As Double
		Get
			Return CType(Field("CREDIT_MTH6"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH6") = Value
		End Set
	End Property
	Public Property CreditMth7() As Double
		Get
			Return CType(Field("CREDIT_MTH7"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH7") = Value
		End Set
	End Property
	Public Property CreditMth8() As Double
		Get
			Return CType(Field("CREDIT_MTH8"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH8") = Value
		End Set
	End Property
	Public Property CreditMth9() As Double
		Get
			Return CType(Field("CREDIT_MTH9"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("CREDIT_MTH9") = Value
		End Set
	End Property
	Public Property CreditReference() As String
		Get
			Return CType(Field("CREDIT_REFERENCE"), String)
		End Get
		Set(ByVal Value As String)
			Field("CREDIT_REFERENCE") = Value
		End Set
	End Property
	''' <summary>
	''' The Byte parameter keeps every write within 0 to 255 at compile time. Reads can still fall
	''' outside that range and throw, as noted in the getter.
	''' </summary>
	Public Property Currency() As Byte
		Get
			' CType to Byte throws an OverflowException when the stored value lies outside 0 to
			' 255.
			Return CType(Field("CURRENCY"), Byte)
		End Get
		Set(ByVal Value As Byte)
			Field("CURRENCY") = Value
		End Set
	End Property
	Public Property DateCreditAppReceived() As Date
		Get
			Return CType(Field("DATE_CREDIT_APP_RECEIVED"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("DATE_CREDIT_APP_RECEIVED") = Value
		End Set
	End Property
	Public Property DefNomCode() As String
		Get
			Return CType(Field("DEF_NOM_CODE"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEF_NOM_CODE") = Value
		End Set
	End Property
	''' <summary>
	''' DefTaxCode is an Integer while DefNomCode above is a String. The nominal code therefore
	''' passes through as text exactly as stored, while the tax code is converted, and rounded if
	''' fractional, on every read.
	''' </summary>
	Public Property DefTaxCode() As Integer
		Get
			Return CType(Field("DEF_TAX_CODE"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("DEF_TAX_CODE") = Value
		End Set
	End Property
	Public Property DelAddress1() As String
		Get
			Return CType(Field("DEL_ADDRESS_1"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_ADDRESS_1") = Value
		End Set
	End Property
	Public Property DelAddress2() As String
		Get
			Return CType(Field("DEL_ADDRESS_2"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_ADDRESS_2") = Value
		End Set
	End Property
	Public Property DelTown() As String
		Get
			Return CType(Field("DEL_ADDRESS_3"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_ADDRESS_3") = Value
		End Set
	End Property
	Public Property DelCounty() As String
		Get
			Return CType(Field("DEL_ADDRESS_4"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_ADDRESS_4") = Value
		End Set
	End Property
	Public Property DelPostCode() As String
		Get
			Return CType(Field("DEL_ADDRESS_5"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_ADDRESS_5") = Value
		End Set
	End Property
	Public Property DelContactName() As String
		Get
			Return CType(Field("DEL_CONTACT_NAME"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_CONTACT_NAME") = Value
		End Set
	End Property
	Public Property DelFax() As String
		Get
			Return CType(Field("DEL_FAX"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_FAX") = Value
		End Set
	End Property
	Public Property DelName() As String
		Get
			Return CType(Field("DEL_NAME"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_NAME") = Value
		End Set
	End Property
	Public Property DelTelephone() As String
		Get
			Return CType(Field("DEL_TELEPHONE"), String)
		End Get
		Set(ByVal Value As String)
			Field("DEL_TELEPHONE") = Value
		End Set
	End Property
	Public Property DeletedFlag() As Integer
		Get
			' Unlike the Boolean properties, this flag is passed through as an Integer with no
			' Byte conversion.
			Return CType(Field("DELETED_FLAG"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("DELETED_FLAG") = Value
		End Set
	End Property
	Public Property DeptNumber() As Integer
		Get
			Return CType(Field("DEPT_NUMBER"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("DEPT_NUMBER") = Value
		End Set
	End Property
	Public Property DiscountRate() As Double
		Get
			Return CType(Field("DISCOUNT_RATE"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("DISCOUNT_RATE") = Value
		End Set
	End Property
	''' <summary>
	''' The same Byte rule as Currency applies: reads outside 0 to 255 throw OverflowException, and
	''' writes cannot leave that range.
	''' </summary>
	Public Property DiscountType() As Byte
		Get
			Return CType(Field("DISCOUNT_TYPE"), Byte)
		End Get
		Set(ByVal Value As Byte)
			Field("DISCOUNT_TYPE") = Value
		End Set
	End Property
	Public Property Email() As String
		Get
			' The field name has an underscore, E_MAIL, unlike the property name.
			Return CType(Field("E_MAIL"), String)
		End Get
		Set(ByVal Value As String)
			Field("E_MAIL") = Value
		End Set
	End Property
	Public Property EcCode() As String
		Get
			Return CType(Field("EC_CODE"), String)
		End Get
		Set(ByVal Value As String)
			Field("EC_CODE") = Value
		End Set
	End Property
	Public Property ExternalUsage() As Integer
		Get
			Return CType(Field("EXTERNAL_USAGE"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("EXTERNAL_USAGE") = Value
		End Set
	End Property
	Public Property Fax() As String
		Get
			Return CType(Field("FAX"), String)
		End Get
		Set(ByVal Value As String)
			Field("FAX") = Value
		End Set
	End Property
	''' <summary>
	''' FIRST_HEADER, LAST_HEADER and NO_OF_HEADER are separate Integer fields. No shown code keeps
	''' them consistent with one another, so writing one leaves the other two as they were.
	''' </summary>
	Public Property FirstHeader() As Integer
		Get
			Return CType(Field("FIRST_HEADER"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("FIRST_HEADER") = Value
		End Set
	End Property
	Public Property FirstInvoice() As Date
		Get
			Return CType(Field("FIRST_INVOICE"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("FIRST_INVOICE") = Value
		End Set
	End Property
	''' <summary>
	''' Follows the AccountOnHold pattern: read through Convert.ToBoolean and written as a Byte.
	''' </summary>
	Public Property HoldMail() As Boolean
		Get
			Return Convert.ToBoolean(Field("HOLD_MAIL"))
		End Get
		Set(ByVal Value As Boolean)
			Field("HOLD_MAIL") = Convert.ToByte(Value)
		End Set
	End Property
	Public Property InvoiceBf() As Double
		Get
			Return CType(Field("INVOICE_BF"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_BF") = Value
		End Set
	End Property
	Public Property InvoiceCf() As Double
		Get
			Return CType(Field("INVOICE_CF"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_CF") = Value
		End Set
	End Property
	''' <summary>
	''' The InvoiceMth and PaymentMth blocks share the CreditMth layout: one Double property per
	''' month field, ordered MTH1, then MTH10 to MTH12, then MTH2 to MTH9.
	''' </summary>
	Public Property InvoiceMth1() As Double
		Get
			Return CType(Field("INVOICE_MTH1"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH1") = Value
		End Set
	End Property
	Public Property InvoiceMth10() As Double
		Get
			Return CType(Field("INVOICE_MTH10"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH10") = Value
		End Set
	End Property
	Public Property InvoiceMth11() As Double
		Get
			Return CType(Field("INVOICE_MTH11"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH11") = Value
		End Set
	End Property
	Public Property InvoiceMth12() As Double
		Get
			Return CType(Field("INVOICE_MTH12"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH12") = Value
		End Set
	End Property
	Public Property InvoiceMth2() As Double
		Get
			Return CType(Field("INVOICE_MTH2"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH2") = Value
		End Set
	End Property
	Public Property InvoiceMth3() As Double
		Get
			Return CType(Field("INVOICE_MTH3"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH3") = Value
		End Set
	End Property
	Public Property InvoiceMth4() As Double
		Get
			Return CType(Field("INVOICE_MTH4"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH4") = Value
		End Set
	End Property
	Public Property InvoiceMth5() As Double
		Get
			Return CType(Field("INVOICE_MTH5"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH5") = Value
		End Set
	End Property
	Public Property InvoiceMth6() As Double
		Get
			Return CType(Field("INVOICE_MTH6"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH6") = Value
		End Set
	End Property
	Public Property InvoiceMth7() As Double
		Get
			Return CType(Field("INVOICE_MTH7"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH7") = Value
		End Set
	End Property
	Public Property InvoiceMth8() As Double
		Get
			Return CType(Field("INVOICE_MTH8"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH8") = Value
		End Set
	End Property
	Public Property InvoiceMth9() As Double
		Get
			Return CType(Field("INVOICE_MTH9"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("INVOICE_MTH9") = Value
		End Set
	End Property
	Public Property LastCreditRev() As Date
		Get
			Return CType(Field("LAST_CREDIT_REV"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("LAST_CREDIT_REV") = Value
		End Set
	End Property
	Public Property LastHeader() As Integer
		Get
			Return CType(Field("LAST_HEADER"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("LAST_HEADER") = Value
		End Set
	End Property
	Public Property LastInvDate() As Date
		Get
			Return CType(Field("LAST_INV_DATE"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("LAST_INV_DATE") = Value
		End Set
	End Property
	Public Property LastPayDate() As Date
		Get
			Return CType(Field("LAST_PAY_DATE"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("LAST_PAY_DATE") = Value
		End Set
	End Property
	Public Property LastUpdated() As Date
		Get
			Return CType(Field("LAST_UPDATED"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("LAST_UPDATED") = Value
		End Set
	End Property
	''' <summary>
	''' MEMO_OFFSET and MEMO_SIZE are exposed as plain Integers. Nothing in this class reads any
	''' other data using them or checks them against each other.
	''' </summary>
	Public Property MemoOffset() As Integer
		Get
			Return CType(Field("MEMO_OFFSET"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("MEMO_OFFSET") = Value
		End Set
	End Property
	Public Property MemoSize() As Integer
		Get
			Return CType(Field("MEMO_SIZE"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("MEMO_SIZE") = Value
		End Set
	End Property
	''' <summary>
	''' Maps the MODIFY field as an Integer. The Update method calls the COM object directly and
	''' does not read or write this field in the shown code.
	''' </summary>
	Public Property Modify() As Integer
		Get
			Return CType(Field("MODIFY"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("MODIFY") = Value
		End Set
	End Property
	''' <summary>
	''' Because Field is the default property, customer("NAME") and customer.Name reach the same
	''' field. The typed property adds only the String conversion on read.
	''' </summary>
	Public Property Name() As String
		Get
			Return CType(Field("NAME"), String)
		End Get
		Set(ByVal Value As String)
			Field("NAME") = Value
		End Set
	End Property
	Public Property NextCreditRev() As Date
		Get
			Return CType(Field("NEXT_CREDIT_REV"), Date)
		End Get
		Set(ByVal Value As Date)
			Field("NEXT_CREDIT_REV") = Value
		End Set
	End Property
	Public Property NoOfHeader() As Integer
		Get
			Return CType(Field("NO_OF_HEADER"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("NO_OF_HEADER") = Value
		End Set
	End Property
	Public Property OverrideProductTax() As Boolean
		Get
			Return Convert.ToBoolean(Field("OVERRIDE_PRODUCT_TAX"))
		End Get
		Set(ByVal Value As Boolean)
			Field("OVERRIDE_PRODUCT_TAX") = Convert.ToByte(Value)
		End Set
	End Property
	Public Property PaymentBf() As Double
		Get
			Return CType(Field("PAYMENT_BF"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_BF") = Value
		End Set
	End Property
	Public Property PaymentCf() As Double
		Get
			Return CType(Field("PAYMENT_CF"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_CF") = Value
		End Set
	End Property
	''' <summary>
	''' PaymentDueDays and SettlementDueDays are Integers, so a fractional day count stored in
	''' either is rounded on read in the way described for AccountStatus.
	''' </summary>
	Public Property PaymentDueDays() As Integer
		Get
			Return CType(Field("PAYMENT_DUE_DAYS"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("PAYMENT_DUE_DAYS") = Value
		End Set
	End Property
	Public Property PaymentMth1() As Double
		Get
			Return CType(Field("PAYMENT_MTH1"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH1") = Value
		End Set
	End Property
	Public Property PaymentMth10() As Double
		Get
			Return CType(Field("PAYMENT_MTH10"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH10") = Value
		End Set
	End Property
	Public Property PaymentMth11() As Double
		Get
			Return CType(Field("PAYMENT_MTH11"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH11") = Value
		End Set
	End Property
	Public Property PaymentMth12() As Double
		Get
			Return CType(Field("PAYMENT_MTH12"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH12") = Value
		End Set
	End Property
	Public Property PaymentMth2() As Double
		Get
			Return CType(Field("PAYMENT_MTH2"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH2") = Value
		End Set
	End Property
	Public Property PaymentMth3() As Double
		Get
			Return CType(Field("PAYMENT_MTH3"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH3") = Value
		End Set
	End Property
	Public Property PaymentMth4() As Double
		Get
			Return CType(Field("PAYMENT_MTH4"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH4") = Value
		End Set
	End Property
	Public Property PaymentMth5() As Double
		Get
			Return CType(Field("PAYMENT_MTH5"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH5") = Value
		End Set
	End Property
	Public Property PaymentMth6() As Double
		Get
			Return CType(Field("PAYMENT_MTH6"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH6") = Value
		End Set
	End Property
	Public Property PaymentMth7() As Double
		Get
			Return CType(Field("PAYMENT_MTH7"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH7") = Value
		End Set
	End Property
	Public Property PaymentMth8() As Double
		Get
			Return CType(Field("PAYMENT_MTH8"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH8") = Value
		End Set
	End Property
	Public Property PaymentMth9() As Double
		Get
			Return CType(Field("PAYMENT_MTH9"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PAYMENT_MTH9") = Value
		End Set
	End Property
	Public Property PriceListRef() As String
		Get
			Return CType(Field("PRICE_LIST_REF"), String)
		End Get
		Set(ByVal Value As String)
			Field("PRICE_LIST_REF") = Value
		End Set
	End Property
	''' <summary>
	''' PriorYear is a single stored Double. This class does not sum it from the monthly properties
	''' or update it when they change.
	''' </summary>
	Public Property PriorYear() As Double
		Get
			Return CType(Field("PRIOR_YEAR"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("PRIOR_YEAR") = Value
		End Set
	End Property
	Public Property SalesRep() As String
		Get
			Return CType(Field("SALES_REP"), String)
		End Get
		Set(ByVal Value As String)
			Field("SALES_REP") = Value
		End Set
	End Property
	Public Property SettlementDiscRate() As Double
		Get
			Return CType(Field("SETTLEMENT_DISC_RATE"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("SETTLEMENT_DISC_RATE") = Value
		End Set
	End Property
	Public Property SettlementDueDays() As Integer
		Get
			Return CType(Field("SETTLEMENT_DUE_DAYS"), Integer)
		End Get
		Set(ByVal Value As Integer)
			Field("SETTLEMENT_DUE_DAYS") = Value
		End Set
	End Property
	''' <summary>
	''' Telephone, fax and web values are Strings passed through unchanged. No format is checked
	''' before the COM write.
	''' </summary>
	Public Property Telephone() As String
		Get
			Return CType(Field("TELEPHONE"), String)
		End Get
		Set(ByVal Value As String)
			Field("TELEPHONE") = Value
		End Set
	End Property
	Public Property Telephone2() As String
		Get
			Return CType(Field("TELEPHONE_2"), String)
		End Get
		Set(ByVal Value As String)
			Field("TELEPHONE_2") = Value
		End Set
	End Property
	Public Property Terms() As String
		Get
			Return CType(Field("TERMS"), String)
		End Get
		Set(ByVal Value As String)
			Field("TERMS") = Value
		End Set
	End Property
	Public Property TermsAgreed() As Boolean
		Get
			' The property drops the _FLAG suffix of the field name. The value is stored as a Byte
			' like the other Boolean properties.
			Return Convert.ToBoolean(Field("TERMS_AGREED_FLAG"))
		End Get
		Set(ByVal Value As Boolean)
			Field("TERMS_AGREED_FLAG") = Convert.ToByte(Value)
		End Set
	End Property
	Public Property TradeContact() As String
		Get
			Return CType(Field("TRADE_CONTACT"), String)
		End Get
		Set(ByVal Value As String)
			Field("TRADE_CONTACT") = Value
		End Set
	End Property
	''' <summary>
	''' TurnoverMtd and TurnoverYtd are stored fields like the others. This class does not recompute
	''' them from Balance or from the monthly values.
	''' </summary>
	Public Property TurnoverMtd() As Double
		Get
			Return CType(Field("TURNOVER_MTD"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("TURNOVER_MTD") = Value
		End Set
	End Property
	Public Property TurnoverYtd() As Double
		Get
			Return CType(Field("TURNOVER_YTD"), Double)
		End Get
		Set(ByVal Value As Double)
			Field("TURNOVER_YTD") = Value
		End Set
	End Property
	Public Property VatRegNumber() As String
		Get
			Return CType(Field("VAT_REG_NUMBER"), String)
		End Get
		Set(ByVal Value As String)
			Field("VAT_REG_NUMBER") = Value
		End Set
	End Property
	''' <summary>
	''' Last of the mapped fields. A field listed by Fields or GetFieldList that has no property
	''' here can still be read and written by name through the default Field property.
	''' </summary>
	Public Property Www() As String
		Get
			Return CType(Field("WWW"), String)
		End Get
		Set(ByVal Value As String)
			Field("WWW") = Value
		End Set
	End Property
End Class
End Namespace
