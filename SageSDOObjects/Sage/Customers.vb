' Wraps a late-bound customer record object handed in by the caller and exposes its navigation,
' editing and field access through typed members. The constructor keeps that object in SageObject
' and moves it to its first record. Every other member forwards straight to that object, so each
' one acts on whatever record its cursor is on at the time of the call. All field reads and writes
' go through the default Field property, which looks up a field by name in the object's Fields
' collection; each named property just supplies a fixed field name and a .NET type. Boolean
' properties keep their flags as 0 or 1 bytes, and the class holds no state besides the wrapped
' object.
Option Strict Off
Option Explicit On

Namespace Sage
    ''' <summary>
    ''' The field names given to Field below are only checked when a property runs, because lookup
    ''' happens by string in the wrapped object's Fields collection. A misspelt name compiles and
    ''' then fails at run time on first use.
    ''' </summary>
    Public Class Customers

        ''' <summary>
        ''' Declared without a type, so it is Object and every member call on it is bound at run
        ''' time. That is only allowed because Option Strict is Off, and a member the wrapped object
        ''' lacks fails when called, not when built.
        ''' </summary>
        Public SageObject
        ''' <summary>
        ''' The argument has no declared type, so any object is accepted here. It must expose
        ''' MoveFirst, or construction throws at run time. Passing Nothing fails at the MoveFirst
        ''' call with a null reference error.
        ''' </summary>
        Public Sub New(ByVal SourceSageObject)
            SageObject = SourceSageObject
            ' Puts the cursor on the first record, so property reads made straight after
            ' construction address a record. Whatever MoveFirst returns is discarded, so its
            ' outcome is never checked here.
            SageObject.MoveFirst() 'initialise
        End Sub

        ''' <summary>
        ''' Assigning to the function name sets the return value. The wrapped Update result comes
        ''' back as Object and is converted to Boolean at run time. A result that cannot convert
        ''' throws InvalidCastException here.
        ''' </summary>
        Function Update() As Boolean
            Update = SageObject.Update
        End Function

        ''' <summary>
        ''' Nothing here enforces an order between AddNew or Edit, the field writes and Update. Each
        ''' call is passed straight through, so the caller owns that sequence and any rollback
        ''' through CancelUpdate.
        ''' </summary>
        Function AddNew() As Boolean
            AddNew = SageObject.AddNew
        End Function

        ''' <summary>
        ''' This is the one forwarding member declared as a Sub, so any result the wrapped
        ''' CancelUpdate produces is dropped rather than returned.
        ''' </summary>
        Sub CancelUpdate()
            SageObject.CancelUpdate()
        End Sub

        ''' <summary>
        ''' As with Update, the Boolean is whatever the wrapped Edit returns, converted at run time.
        ''' Field writes that follow land on the record the cursor is on at that moment.
        ''' </summary>
        Function Edit() As Boolean
            Edit = SageObject.Edit
        End Function

        ''' <summary>
        ''' Only the partial-match flag crosses this wrapper, and the wrapped Find's result is
        ''' converted to Boolean. Because Find can move the cursor, the named properties read a
        ''' different record afterwards.
        ''' </summary>
        Function Find(ByVal PartialMatch As Boolean) As Boolean
            Find = SageObject.Find(PartialMatch)
        End Function

        ''' <summary>
        ''' The parameter shares its name with the RecordNumber property below and shadows it inside
        ''' this method. So the caller's argument, not the current position, is what gets passed on.
        ''' </summary>
        Function Move(ByVal RecordNumber As Integer) As Boolean
            Move = SageObject.Move(RecordNumber)
        End Function

        ''' <summary>
        ''' Each navigation call moves the one cursor that every field property reads. For example,
        ''' a property read after MoveNext returns the value from the record the cursor moved to,
        ''' not the one read before.
        ''' </summary>
        Function MoveFirst() As Boolean
            MoveFirst = SageObject.MoveFirst
        End Function

        Function MoveLast() As Boolean
            MoveLast = SageObject.MoveLast
        End Function

        ''' <summary>
        ''' The wrapper adds no end-of-data check of its own. A loop over records has to stop based
        ''' on the Boolean returned here or on Count.
        ''' </summary>
        Function MoveNext() As Boolean
            MoveNext = SageObject.MoveNext
        End Function

        Function MovePrev() As Boolean
            MovePrev = SageObject.MovePrev
        End Function

        ''' <summary>
        ''' Acts on whichever record the cursor is on when called, so move to the intended record
        ''' first. The cursor position afterwards is left entirely to the wrapped object.
        ''' </summary>
        Function Remove() As Boolean
            Remove = SageObject.Remove
        End Function

        ''' <summary>
        ''' Read live from the wrapped object on each access and converted to Integer. Nothing is
        ''' cached in this class, so two reads can differ if records were added or removed in
        ''' between.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Count = SageObject.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the wrapped object's current position as an Integer. The value can be handed
        ''' back to Move to target a record by number.
        ''' </summary>
        ReadOnly Property RecordNumber() As Integer
            Get
                RecordNumber = SageObject.RecordNumber
            End Get
        End Property

        ''' <summary>
        ''' Has no declared type, so it returns Object and callers must use it late-bound as well.
        ''' It lets them reach fields by names that no property below wraps.
        ''' </summary>
        ReadOnly Property Fields()
            Get
                Fields = SageObject.Fields
            End Get
        End Property

        ''' <summary>
        ''' As the Default property it lets a caller write customers("NAME") for
        ''' customers.Field("NAME"). Every named property below reads and writes through it, so
        ''' changes here affect all of them.
        ''' </summary>
        Default Property Field(ByVal FieldName As String)
            Get
                ' Reads are not wrapped in Try. A bad field name or a failing read surfaces with
                ' whatever exception the wrapped collection throws, so reads and writes fail
                ' differently.
                Return SageObject.Fields.Item(FieldName).Value
            End Get
            Set(ByVal value)
                ' Any failure while assigning the value is caught and replaced by a plain
                ' Exception. Only the field name and the attempted value reach the caller, through
                ' the message text.
                Try
                    SageObject.Fields.Item(FieldName).Value = value
                Catch ex As Exception
                    ' For example, a failed write of 42 to BALANCE raises the message: Failed to
                    ' set Sage field "BALANCE" to the value of "42". A Nothing value formats as an
                    ' empty pair of quotes.
                    Throw New Exception(String.Format("Failed to set Sage field ""{0}"" to the value of ""{1}""", FieldName, value))
                End Try
            End Set
        End Property

        ''' <summary>
        ''' String properties rely on run-time conversion of the returned Object to String. A stored
        ''' value that cannot convert throws inside this Get, outside Field's Try block, so it is
        ''' not rewrapped.
        ''' </summary>
        Public Property AccountManager As String
            Get
                Return Field("ACCOUNT_MANAGER")
            End Get
            Set(ByVal value As String)
                Field("ACCOUNT_MANAGER") = value
            End Set
        End Property

        ''' <summary>
        ''' Flags are read as numbers: Convert.ToBoolean maps 0 to False and any other number to
        ''' True. A stored 2 therefore reads as True as well.
        ''' </summary>
        Public Property AccountOnHold As Boolean
            Get
                Return Convert.ToBoolean(Field("ACCOUNT_ON_HOLD"))
            End Get
            Set(ByVal value As Boolean)
                ' Convert.ToByte on a Boolean gives 1 for True and 0 for False, so setting True
                ' writes 1 and reading it back gives True again. Every Boolean property in this
                ' class follows this same pattern.
                Field("ACCOUNT_ON_HOLD") = Convert.ToByte(value)
            End Set
        End Property

        ''' <summary>
        ''' The stored value is converted to Date on read. Writes pass the Date through as given and
        ''' leave any further conversion to the wrapped field.
        ''' </summary>
        Public Property AccountOpened As Date
            Get
                Return Field("ACCOUNT_OPENED")
            End Get
            Set(ByVal value As Date)
                Field("ACCOUNT_OPENED") = value
            End Set
        End Property

        ''' <summary>
        ''' Both directions go through Field, so a rejected write names the field ACCOUNT_REF in its
        ''' message rather than the property name AccountRef. Search by field name when tracing a
        ''' failure back to a property.
        ''' </summary>
        Public Property AccountRef As String
            Get
                Return Field("ACCOUNT_REF")
            End Get
            Set(ByVal value As String)
                Field("ACCOUNT_REF") = value
            End Set
        End Property

        ''' <summary>
        ''' Integer reads follow VB conversion rules. A fractional stored value rounds to even on
        ''' ties, so 2.5 reads as 2 and 3.5 as 4. A value beyond Integer range throws
        ''' OverflowException.
        ''' </summary>
        Public Property AccountStatus As Integer
            Get
                Return Field("ACCOUNT_STATUS")
            End Get
            Set(ByVal value As Integer)
                Field("ACCOUNT_STATUS") = value
            End Set
        End Property

        ''' <summary>
        ''' Returned as a bare Integer, since this class defines no named constants for its values.
        ''' Any meaning of a given number has to be kept by callers.
        ''' </summary>
        Public Property AccountType As Integer
            Get
                Return Field("ACCOUNT_TYPE")
            End Get
            Set(ByVal value As Integer)
                Field("ACCOUNT_TYPE") = value
            End Set
        End Property

        ''' <summary>
        ''' Address1 and Address2 map to ADDRESS_1 and ADDRESS_2. The next three properties keep the
        ''' same numbered field sequence but under names that do not show the number.
        ''' </summary>
        Public Property Address1 As String
            Get
                Return Field("ADDRESS_1")
            End Get
            Set(ByVal value As String)
                Field("ADDRESS_1") = value
            End Set
        End Property

        Public Property Address2 As String
            Get
                Return Field("ADDRESS_2")
            End Get
            Set(ByVal value As String)
                Field("ADDRESS_2") = value
            End Set
        End Property

        ''' <summary>
        ''' Here the property name differs from the field: Town is ADDRESS_3, County is ADDRESS_4
        ''' and PostCode is ADDRESS_5. A rename of either side must keep this pairing.
        ''' </summary>
        Public Property Town As String
            Get
                Return Field("ADDRESS_3")
            End Get
            Set(ByVal value As String)
                Field("ADDRESS_3") = value
            End Set
        End Property

        Public Property County As String
            Get
                Return Field("ADDRESS_4")
            End Get
            Set(ByVal value As String)
                Field("ADDRESS_4") = value
            End Set
        End Property

        Public Property PostCode As String
            Get
                Return Field("ADDRESS_5")
            End Get
            Set(ByVal value As String)
                Field("ADDRESS_5") = value
            End Set
        End Property

        ''' <summary>
        ''' The three analysis properties are plain strings passed to the field unchanged. They
        ''' differ only in the numbered field name each one targets.
        ''' </summary>
        Public Property Analysis1 As String
            Get
                Return Field("ANALYSIS_1")
            End Get
            Set(ByVal value As String)
                Field("ANALYSIS_1") = value
            End Set
        End Property

        Public Property Analysis2 As String
            Get
                Return Field("ANALYSIS_2")
            End Get
            Set(ByVal value As String)
                Field("ANALYSIS_2") = value
            End Set
        End Property

        Public Property Analysis3 As String
            Get
                Return Field("ANALYSIS_3")
            End Get
            Set(ByVal value As String)
                Field("ANALYSIS_3") = value
            End Set
        End Property

        ''' <summary>
        ''' Bacs is an Integer while BacsReference is a String. They are separate fields, and
        ''' setting one never touches the other here.
        ''' </summary>
        Public Property Bacs As Integer
            Get
                Return Field("BACS")
            End Get
            Set(ByVal value As Integer)
                Field("BACS") = value
            End Set
        End Property

        Public Property BacsReference As String
            Get
                Return Field("BACS_REFERENCE")
            End Get
            Set(ByVal value As String)
                Field("BACS_REFERENCE") = value
            End Set
        End Property

        ''' <summary>
        ''' Monetary amounts in this class are Double, so sums computed by callers carry binary
        ''' floating-point rounding. For example, 0.1 plus 0.2 does not equal exactly 0.3.
        ''' </summary>
        Public Property Balance As Double
            Get
                Return Field("BALANCE")
            End Get
            Set(ByVal value As Double)
                Field("BALANCE") = value
            End Set
        End Property

        ''' <summary>
        ''' The two names diverge from their fields in different ways: BuildSocietyRef writes
        ''' BUILD_SOCIETY_REF, but BuildSociety writes BUILDING_SOCIETY.
        ''' </summary>
        Public Property BuildSocietyRef As String
            Get
                Return Field("BUILD_SOCIETY_REF")
            End Get
            Set(ByVal value As String)
                Field("BUILD_SOCIETY_REF") = value
            End Set
        End Property

        Public Property BuildSociety As Integer
            Get
                Return Field("BUILDING_SOCIETY")
            End Get
            Set(ByVal value As Integer)
                Field("BUILDING_SOCIETY") = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same 0/1 byte convention as AccountOnHold. Any non-zero stored number reads
        ''' back as True.
        ''' </summary>
        Public Property CanApplyCharges As Boolean
            Get
                Return Convert.ToBoolean(Field("CAN_APPLY_CHARGES"))
            End Get
            Set(ByVal value As Boolean)
                Field("CAN_APPLY_CHARGES") = Convert.ToByte(value)
            End Set
        End Property

        Public Property ContactName As String
            Get
                Return Field("CONTACT_NAME")
            End Get
            Set(ByVal value As String)
                Field("CONTACT_NAME") = value
            End Set
        End Property

        Public Property CountryCode As String
            Get
                Return Field("COUNTRY_CODE")
            End Get
            Set(ByVal value As String)
                Field("COUNTRY_CODE") = value
            End Set
        End Property

        ''' <summary>
        ''' This one is an Integer. It is distinct from DateCreditAppReceived further down, which
        ''' holds a Date in DATE_CREDIT_APP_RECEIVED.
        ''' </summary>
        Public Property CreditAppReceived As Integer
            Get
                Return Field("CREDIT_APP_RECEIVED")
            End Get
            Set(ByVal value As Integer)
                Field("CREDIT_APP_RECEIVED") = value
            End Set
        End Property

        Public Property CreditAppliedFor As Date
            Get
                Return Field("CREDIT_APPLIED_FOR")
            End Get
            Set(ByVal value As Date)
                Field("CREDIT_APPLIED_FOR") = value
            End Set
        End Property

        ''' <summary>
        ''' CreditBf and CreditCf sit beside the twelve monthly credit properties. This class keeps
        ''' no relation among them, so setting one leaves the others unchanged.
        ''' </summary>
        Public Property CreditBf As Double
            Get
                Return Field("CREDIT_BF")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_BF") = value
            End Set
        End Property

        Public Property CreditBureau As Integer
            Get
                Return Field("CREDIT_BUREAU")
            End Get
            Set(ByVal value As Integer)
                Field("CREDIT_BUREAU") = value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String, so leading zeros and embedded spaces are kept exactly as set. No digit
        ''' or length check runs in this class.
        ''' </summary>
        Public Property CreditCardNo As String
            Get
                Return Field("CREDIT_CARD_NO")
            End Get
            Set(ByVal value As String)
                Field("CREDIT_CARD_NO") = value
            End Set
        End Property

        Public Property CreditCf As Double
            Get
                Return Field("CREDIT_CF")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_CF") = value
            End Set
        End Property

        ''' <summary>
        ''' A Double with no range check here, so a negative or zero value is passed to the field
        ''' unchanged.
        ''' </summary>
        Public Property CreditLimit As Double
            Get
                Return Field("CREDIT_LIMIT")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_LIMIT") = value
            End Set
        End Property

        ''' <summary>
        ''' The monthly properties are declared in text order: 1, then 10, 11 and 12, then 2 to 9.
        ''' Each maps to the field with the same number, so scan the whole run when looking for one
        ''' month.
        ''' </summary>
        Public Property CreditMth1 As Double
            Get
                Return Field("CREDIT_MTH1")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH1") = value
            End Set
        End Property

        Public Property CreditMth10 As Double
            Get
                Return Field("CREDIT_MTH10")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH10") = value
            End Set
        End Property

        Public Property CreditMth11 As Double
            Get
                Return Field("CREDIT_MTH11")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH11") = value
            End Set
        End Property

        Public Property CreditMth12 As Double
            Get
                Return Field("CREDIT_MTH12")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH12") = value
            End Set
        End Property

        Public Property CreditMth2 As Double
            Get
                Return Field("CREDIT_MTH2")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH2") = value
            End Set
        End Property

        Public Property CreditMth3 As Double
            Get
                Return Field("CREDIT_MTH3")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH3") = value
            End Set
        End Property

        Public Property CreditMth4 As Double
            Get
                Return Field("CREDIT_MTH4")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH4") = value
            End Set
        End Property

        Public Property CreditMth5 As Double
            Get
                Return Field("CREDIT_MTH5")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH5") = value
            End Set
        End Property

        Public Property CreditMth6 As Double
            Get
                Return Field("CREDIT_MTH6")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH6") = value
            End Set
        End Property

        Public Property CreditMth7 As Double
            Get
                Return Field("CREDIT_MTH7")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH7") = value
            End Set
        End Property

        Public Property CreditMth8 As Double
            Get
                Return Field("CREDIT_MTH8")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH8") = value
            End Set
        End Property

        Public Property CreditMth9 As Double
            Get
                Return Field("CREDIT_MTH9")
            End Get
            Set(ByVal value As Double)
                Field("CREDIT_MTH9") = value
            End Set
        End Property

        Public Property CreditReference As String
            Get
                Return Field("CREDIT_REFERENCE")
            End Get
            Set(ByVal value As String)
                Field("CREDIT_REFERENCE") = value
            End Set
        End Property

        ''' <summary>
        ''' Byte conversion accepts only 0 to 255. A stored value outside that range throws
        ''' OverflowException on read, and a setter argument cannot exceed it.
        ''' </summary>
        Public Property Currency As Byte
            Get
                Return Field("CURRENCY")
            End Get
            Set(ByVal value As Byte)
                Field("CURRENCY") = value
            End Set
        End Property

        Public Property DateCreditAppReceived As Date
            Get
                Return Field("DATE_CREDIT_APP_RECEIVED")
            End Get
            Set(ByVal value As Date)
                Field("DATE_CREDIT_APP_RECEIVED") = value
            End Set
        End Property

        ''' <summary>
        ''' The two default codes use different types: DefNomCode is a String and DefTaxCode is an
        ''' Integer. Code that copies them must convert accordingly.
        ''' </summary>
        Public Property DefNomCode As String
            Get
                Return Field("DEF_NOM_CODE")
            End Get
            Set(ByVal value As String)
                Field("DEF_NOM_CODE") = value
            End Set
        End Property

        Public Property DefTaxCode As Integer
            Get
                Return Field("DEF_TAX_CODE")
            End Get
            Set(ByVal value As Integer)
                Field("DEF_TAX_CODE") = value
            End Set
        End Property

        ''' <summary>
        ''' The delivery address repeats the main address layout: DelTown is DEL_ADDRESS_3,
        ''' DelCounty is DEL_ADDRESS_4 and DelPostCode is DEL_ADDRESS_5.
        ''' </summary>
        Public Property DelAddress1 As String
            Get
                Return Field("DEL_ADDRESS_1")
            End Get
            Set(ByVal value As String)
                Field("DEL_ADDRESS_1") = value
            End Set
        End Property

        Public Property DelAddress2 As String
            Get
                Return Field("DEL_ADDRESS_2")
            End Get
            Set(ByVal value As String)
                Field("DEL_ADDRESS_2") = value
            End Set
        End Property

        Public Property DelTown As String
            Get
                Return Field("DEL_ADDRESS_3")
            End Get
            Set(ByVal value As String)
                Field("DEL_ADDRESS_3") = value
            End Set
        End Property

        Public Property DelCounty As String
            Get
                Return Field("DEL_ADDRESS_4")
            End Get
            Set(ByVal value As String)
                Field("DEL_ADDRESS_4") = value
            End Set
        End Property

        Public Property DelPostCode As String
            Get
                Return Field("DEL_ADDRESS_5")
            End Get
            Set(ByVal value As String)
                Field("DEL_ADDRESS_5") = value
            End Set
        End Property

        Public Property DelContactName As String
            Get
                Return Field("DEL_CONTACT_NAME")
            End Get
            Set(ByVal value As String)
                Field("DEL_CONTACT_NAME") = value
            End Set
        End Property

        Public Property DelFax As String
            Get
                Return Field("DEL_FAX")
            End Get
            Set(ByVal value As String)
                Field("DEL_FAX") = value
            End Set
        End Property

        Public Property DelName As String
            Get
                Return Field("DEL_NAME")
            End Get
            Set(ByVal value As String)
                Field("DEL_NAME") = value
            End Set
        End Property

        Public Property DelTelephone As String
            Get
                Return Field("DEL_TELEPHONE")
            End Get
            Set(ByVal value As String)
                Field("DEL_TELEPHONE") = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the Boolean flags, this one is an Integer. The raw stored number is returned with
        ''' no 0/1 mapping, so values other than 0 and 1 come through as they are.
        ''' </summary>
        Public Property DeletedFlag As Integer
            Get
                Return Field("DELETED_FLAG")
            End Get
            Set(ByVal value As Integer)
                Field("DELETED_FLAG") = value
            End Set
        End Property

        Public Property DeptNumber As Integer
            Get
                Return Field("DEPT_NUMBER")
            End Get
            Set(ByVal value As Integer)
                Field("DEPT_NUMBER") = value
            End Set
        End Property

        Public Property DiscountRate As Double
            Get
                Return Field("DISCOUNT_RATE")
            End Get
            Set(ByVal value As Double)
                Field("DISCOUNT_RATE") = value
            End Set
        End Property

        ''' <summary>
        ''' DiscountType is a Byte and DiscountRate a Double. Neither is checked against the other
        ''' when set.
        ''' </summary>
        Public Property DiscountType As Byte
            Get
                Return Field("DISCOUNT_TYPE")
            End Get
            Set(ByVal value As Byte)
                Field("DISCOUNT_TYPE") = value
            End Set
        End Property

        ''' <summary>
        ''' Maps to E_MAIL, a field name with an underscore the property name lacks.
        ''' </summary>
        Public Property Email As String
            Get
                Return Field("E_MAIL")
            End Get
            Set(ByVal value As String)
                Field("E_MAIL") = value
            End Set
        End Property

        Public Property EcCode As String
            Get
                Return Field("EC_CODE")
            End Get
            Set(ByVal value As String)
                Field("EC_CODE") = value
            End Set
        End Property

        Public Property ExternalUsage As Integer
            Get
                Return Field("EXTERNAL_USAGE")
            End Get
            Set(ByVal value As Integer)
                Field("EXTERNAL_USAGE") = value
            End Set
        End Property

        Public Property Fax As String
            Get
                Return Field("FAX")
            End Get
            Set(ByVal value As String)
                Field("FAX") = value
            End Set
        End Property

        ''' <summary>
        ''' FirstHeader, LastHeader and NoOfHeader are separate Integer fields. No consistency
        ''' between them is checked when any one of them is set.
        ''' </summary>
        Public Property FirstHeader As Integer
            Get
                Return Field("FIRST_HEADER")
            End Get
            Set(ByVal value As Integer)
                Field("FIRST_HEADER") = value
            End Set
        End Property

        Public Property FirstInvoice As Date
            Get
                Return Field("FIRST_INVOICE")
            End Get
            Set(ByVal value As Date)
                Field("FIRST_INVOICE") = value
            End Set
        End Property

        ''' <summary>
        ''' Same 0/1 byte convention as the other Boolean properties.
        ''' </summary>
        Public Property HoldMail As Boolean
            Get
                Return Convert.ToBoolean(Field("HOLD_MAIL"))
            End Get
            Set(ByVal value As Boolean)
                Field("HOLD_MAIL") = Convert.ToByte(value)
            End Set
        End Property

        ''' <summary>
        ''' InvoiceBf and InvoiceCf, like their credit counterparts, are independent Doubles with no
        ''' link to the monthly invoice values.
        ''' </summary>
        Public Property InvoiceBf As Double
            Get
                Return Field("INVOICE_BF")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_BF") = value
            End Set
        End Property

        Public Property InvoiceCf As Double
            Get
                Return Field("INVOICE_CF")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_CF") = value
            End Set
        End Property

        ''' <summary>
        ''' Same 1, 10, 11, 12, 2 to 9 declaration order as the monthly credit properties.
        ''' </summary>
        Public Property InvoiceMth1 As Double
            Get
                Return Field("INVOICE_MTH1")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH1") = value
            End Set
        End Property

        Public Property InvoiceMth10 As Double
            Get
                Return Field("INVOICE_MTH10")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH10") = value
            End Set
        End Property

        Public Property InvoiceMth11 As Double
            Get
                Return Field("INVOICE_MTH11")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH11") = value
            End Set
        End Property

        Public Property InvoiceMth12 As Double
            Get
                Return Field("INVOICE_MTH12")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH12") = value
            End Set
        End Property

        Public Property InvoiceMth2 As Double
            Get
                Return Field("INVOICE_MTH2")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH2") = value
            End Set
        End Property

        Public Property InvoiceMth3 As Double
            Get
                Return Field("INVOICE_MTH3")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH3") = value
            End Set
        End Property

        Public Property InvoiceMth4 As Double
            Get
                Return Field("INVOICE_MTH4")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH4") = value
            End Set
        End Property

        Public Property InvoiceMth5 As Double
            Get
                Return Field("INVOICE_MTH5")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH5") = value
            End Set
        End Property

        Public Property InvoiceMth6 As Double
            Get
                Return Field("INVOICE_MTH6")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH6") = value
            End Set
        End Property

        Public Property InvoiceMth7 As Double
            Get
                Return Field("INVOICE_MTH7")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH7") = value
            End Set
        End Property

        Public Property InvoiceMth8 As Double
            Get
                Return Field("INVOICE_MTH8")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH8") = value
            End Set
        End Property

        Public Property InvoiceMth9 As Double
            Get
                Return Field("INVOICE_MTH9")
            End Get
            Set(ByVal value As Double)
                Field("INVOICE_MTH9") = value
            End Set
        End Property

        ''' <summary>
        ''' Dates are never compared here, so LastCreditRev may be set later than NextCreditRev
        ''' without any error from this class.
        ''' </summary>
        Public Property LastCreditRev As Date
            Get
                Return Field("LAST_CREDIT_REV")
            End Get
            Set(ByVal value As Date)
                Field("LAST_CREDIT_REV") = value
            End Set
        End Property

        Public Property LastHeader As Integer
            Get
                Return Field("LAST_HEADER")
            End Get
            Set(ByVal value As Integer)
                Field("LAST_HEADER") = value
            End Set
        End Property

        Public Property LastInvDate As Date
            Get
                Return Field("LAST_INV_DATE")
            End Get
            Set(ByVal value As Date)
                Field("LAST_INV_DATE") = value
            End Set
        End Property

        Public Property LastPayDate As Date
            Get
                Return Field("LAST_PAY_DATE")
            End Get
            Set(ByVal value As Date)
                Field("LAST_PAY_DATE") = value
            End Set
        End Property

        ''' <summary>
        ''' This class never writes this field except through this setter. Update does not stamp it
        ''' here, so the value changes only when a caller sets it or the wrapped object does so
        ''' itself.
        ''' </summary>
        Public Property LastUpdated As Date
            Get
                Return Field("LAST_UPDATED")
            End Get
            Set(ByVal value As Date)
                Field("LAST_UPDATED") = value
            End Set
        End Property

        ''' <summary>
        ''' MemoOffset and MemoSize are exposed as raw Integers with no relation enforced between
        ''' them.
        ''' </summary>
        Public Property MemoOffset As Integer
            Get
                Return Field("MEMO_OFFSET")
            End Get
            Set(ByVal value As Integer)
                Field("MEMO_OFFSET") = value
            End Set
        End Property

        Public Property MemoSize As Integer
            Get
                Return Field("MEMO_SIZE")
            End Get
            Set(ByVal value As Integer)
                Field("MEMO_SIZE") = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer passed through both ways with no interpretation in this class.
        ''' </summary>
        Public Property Modify As Integer
            Get
                Return Field("MODIFY")
            End Get
            Set(ByVal value As Integer)
                Field("MODIFY") = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return Field("NAME")
            End Get
            Set(ByVal value As String)
                Field("NAME") = value
            End Set
        End Property

        Public Property NextCreditRev As Date
            Get
                Return Field("NEXT_CREDIT_REV")
            End Get
            Set(ByVal value As Date)
                Field("NEXT_CREDIT_REV") = value
            End Set
        End Property

        Public Property NoOfHeader As Integer
            Get
                Return Field("NO_OF_HEADER")
            End Get
            Set(ByVal value As Integer)
                Field("NO_OF_HEADER") = value
            End Set
        End Property

        ''' <summary>
        ''' Same 0/1 byte convention as the other flags.
        ''' </summary>
        Public Property OverrideProductTax As Boolean
            Get
                Return Convert.ToBoolean(Field("OVERRIDE_PRODUCT_TAX"))
            End Get
            Set(ByVal value As Boolean)
                Field("OVERRIDE_PRODUCT_TAX") = Convert.ToByte(value)
            End Set
        End Property

        ''' <summary>
        ''' PaymentBf and PaymentCf are independent Doubles, like the credit and invoice pairs.
        ''' </summary>
        Public Property PaymentBf As Double
            Get
                Return Field("PAYMENT_BF")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_BF") = value
            End Set
        End Property

        Public Property PaymentCf As Double
            Get
                Return Field("PAYMENT_CF")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_CF") = value
            End Set
        End Property

        ''' <summary>
        ''' Day counts are Integers with no lower bound enforced here. SettlementDueDays further
        ''' down follows the same rule.
        ''' </summary>
        Public Property PaymentDueDays As Integer
            Get
                Return Field("PAYMENT_DUE_DAYS")
            End Get
            Set(ByVal value As Integer)
                Field("PAYMENT_DUE_DAYS") = value
            End Set
        End Property

        ''' <summary>
        ''' Same 1, 10, 11, 12, 2 to 9 order as the credit and invoice monthly runs.
        ''' </summary>
        Public Property PaymentMth1 As Double
            Get
                Return Field("PAYMENT_MTH1")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH1") = value
            End Set
        End Property

        Public Property PaymentMth10 As Double
            Get
                Return Field("PAYMENT_MTH10")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH10") = value
            End Set
        End Property

        Public Property PaymentMth11 As Double
            Get
                Return Field("PAYMENT_MTH11")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH11") = value
            End Set
        End Property

        Public Property PaymentMth12 As Double
            Get
                Return Field("PAYMENT_MTH12")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH12") = value
            End Set
        End Property

        Public Property PaymentMth2 As Double
            Get
                Return Field("PAYMENT_MTH2")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH2") = value
            End Set
        End Property

        Public Property PaymentMth3 As Double
            Get
                Return Field("PAYMENT_MTH3")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH3") = value
            End Set
        End Property

        Public Property PaymentMth4 As Double
            Get
                Return Field("PAYMENT_MTH4")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH4") = value
            End Set
        End Property

        Public Property PaymentMth5 As Double
            Get
                Return Field("PAYMENT_MTH5")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH5") = value
            End Set
        End Property

        Public Property PaymentMth6 As Double
            Get
                Return Field("PAYMENT_MTH6")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH6") = value
            End Set
        End Property

        Public Property PaymentMth7 As Double
            Get
                Return Field("PAYMENT_MTH7")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH7") = value
            End Set
        End Property

        Public Property PaymentMth8 As Double
            Get
                Return Field("PAYMENT_MTH8")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH8") = value
            End Set
        End Property

        Public Property PaymentMth9 As Double
            Get
                Return Field("PAYMENT_MTH9")
            End Get
            Set(ByVal value As Double)
                Field("PAYMENT_MTH9") = value
            End Set
        End Property

        Public Property PriceListRef As String
            Get
                Return Field("PRICE_LIST_REF")
            End Get
            Set(ByVal value As String)
                Field("PRICE_LIST_REF") = value
            End Set
        End Property

        ''' <summary>
        ''' A Double read and written as stored, with nothing derived from it.
        ''' </summary>
        Public Property PriorYear As Double
            Get
                Return Field("PRIOR_YEAR")
            End Get
            Set(ByVal value As Double)
                Field("PRIOR_YEAR") = value
            End Set
        End Property

        Public Property SalesRep As String
            Get
                Return Field("SALES_REP")
            End Get
            Set(ByVal value As String)
                Field("SALES_REP") = value
            End Set
        End Property

        ''' <summary>
        ''' A Double with no range check, the same as DiscountRate.
        ''' </summary>
        Public Property SettlementDiscRate As Double
            Get
                Return Field("SETTLEMENT_DISC_RATE")
            End Get
            Set(ByVal value As Double)
                Field("SETTLEMENT_DISC_RATE") = value
            End Set
        End Property

        Public Property SettlementDueDays As Integer
            Get
                Return Field("SETTLEMENT_DUE_DAYS")
            End Get
            Set(ByVal value As Integer)
                Field("SETTLEMENT_DUE_DAYS") = value
            End Set
        End Property

        Public Property Telephone As String
            Get
                Return Field("TELEPHONE")
            End Get
            Set(ByVal value As String)
                Field("TELEPHONE") = value
            End Set
        End Property

        Public Property Telephone2 As String
            Get
                Return Field("TELEPHONE_2")
            End Get
            Set(ByVal value As String)
                Field("TELEPHONE_2") = value
            End Set
        End Property

        Public Property Terms As String
            Get
                Return Field("TERMS")
            End Get
            Set(ByVal value As String)
                Field("TERMS") = value
            End Set
        End Property

        ''' <summary>
        ''' The property drops the _FLAG suffix of TERMS_AGREED_FLAG but keeps the 0/1 byte
        ''' convention.
        ''' </summary>
        Public Property TermsAgreed As Boolean
            Get
                Return Convert.ToBoolean(Field("TERMS_AGREED_FLAG"))
            End Get
            Set(ByVal value As Boolean)
                Field("TERMS_AGREED_FLAG") = Convert.ToByte(value)
            End Set
        End Property

        Public Property TradeContact As String
            Get
                Return Field("TRADE_CONTACT")
            End Get
            Set(ByVal value As String)
                Field("TRADE_CONTACT") = value
            End Set
        End Property

        ''' <summary>
        ''' Neither turnover figure is recalculated from the monthly invoice or payment properties.
        ''' Each is read and written exactly as stored.
        ''' </summary>
        Public Property TurnoverMtd As Double
            Get
                Return Field("TURNOVER_MTD")
            End Get
            Set(ByVal value As Double)
                Field("TURNOVER_MTD") = value
            End Set
        End Property

        Public Property TurnoverYtd As Double
            Get
                Return Field("TURNOVER_YTD")
            End Get
            Set(ByVal value As Double)
                Field("TURNOVER_YTD") = value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String, so its format is whatever the caller supplies.
        ''' </summary>
        Public Property VatRegNumber As String
            Get
                Return Field("VAT_REG_NUMBER")
            End Get
            Set(ByVal value As String)
                Field("VAT_REG_NUMBER") = value
            End Set
        End Property

        ''' <summary>
        ''' Maps to the WWW field. Like the other string properties, it passes text through with no
        ''' format check.
        ''' </summary>
        Public Property Www As String
            Get
                Return Field("WWW")
            End Get
            Set(ByVal value As String)
                Field("WWW") = value
            End Set
        End Property
    End Class
End Namespace
