Partial Class DsOrders
    Inherits DataSet

    Partial Class OrdersDataTable
        Inherits TypedTableBase(Of OrdersRow)

        ''' <summary>
        ''' Called by the table before a change to one of its rows takes effect, such as an add, an
        ''' ended edit or accepted changes. After the untyped event it raises OrdersRowChanging, so
        ''' handlers get the row as an OrdersRow with typed properties, and e.Action tells them
        ''' which kind of change is under way.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
        CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call raises the plain RowChanging event first, so untyped handlers run
            ' before typed ones. An exception thrown by any of them cancels the change.
            MyBase.OnRowChanging(e)
            ' OrdersRowChangingEvent is the backing delegate that Visual Basic creates for the
            ' OrdersRowChanging event. It is Nothing while no handler is attached.
            If (Not (Me.OrdersRowChangingEvent) Is Nothing) Then
                ' The cast assumes every row in this table is an OrdersRow. A row of another type
                ' would throw InvalidCastException here.
                RaiseEvent OrdersRowChanging(Me, New OrdersRowChangeEvent(CType(e.Row, OrdersRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Called once a delete has been applied to a row of this table, after OnRowDeleting has
        ''' let it proceed. Untyped RowDeleted handlers run first through the base call.
        ''' OrdersRowDeleted handlers then receive the same row typed as OrdersRow, together with
        ''' the Delete action.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
        CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Runs after the row is already marked deleted. Handlers can still receive the row,
            ' but reading its current values then throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            ' The typed argument object is created only when a handler is attached to
            ' OrdersRowDeleted, so deletes cost nothing extra while nobody listens to the typed
            ' event.
            If (Not (Me.OrdersRowDeletedEvent) Is Nothing) Then
                ' Handlers get the row object itself, so they can still match it by reference
                ' against rows they kept earlier, even though its current values are gone.
                RaiseEvent OrdersRowDeleted(Me, New OrdersRowChangeEvent(CType(e.Row, OrdersRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Called before a row is marked deleted, while its current values can still be read.
        ''' Untyped RowDeleting handlers run first, then OrdersRowDeleting handlers. An exception
        ''' thrown by any of them propagates out of Delete before the row's state changes, which
        ''' stops the delete.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
        CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdersRowDeletingEvent) Is Nothing) Then
                ' OrdersRowDeleting handlers receive the row typed as OrdersRow with the Delete
                ' action, at a point where its values are still intact.
                RaiseEvent OrdersRowDeleting(Me, New OrdersRowChangeEvent(CType(e.Row, OrdersRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove first calls Delete on the row, so OrdersRowDeleting and OrdersRowDeleted
        ''' fire as for a plain delete. It then accepts that delete, which is what drops the row
        ''' from Rows. Afterwards the row is detached and can be added to a table again. A row that
        ''' is not in this table makes Remove throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
        CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveOrdersRow(ByVal row As OrdersRow)
            ' Remove detaches the row outright instead of marking it Deleted. No delete is left
            ' for a later update to send, and the row is no longer in Rows.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Returns the complex type that describes an OrdersDataTable element in XML. As a side
        ''' effect it makes sure xs holds the schema of the whole DsOrders data set. The type itself
        ''' names only two wildcard slots and two fixed attributes; the column definitions live in
        ''' the data set schema that the method registers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
        CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            ' type is built anew on every call and returned on both exits. Each caller gets the
            ' same shape whether or not xs already held the data set schema.
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
            ' A throwaway DsOrders is built only to read its Namespace and serialisable schema.
            ' Nothing is added to it.
            Dim ds As DsOrders = New DsOrders
            ' Each XmlSchemaAny is a wildcard that accepts elements of its namespace without
            ' naming them. The first admits inline XSD schema elements and the second the
            ' diffgram, so the table element can carry both without this type spelling out their
            ' contents.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
            ' Allows an inline XSD schema of any size, including none, ahead of the data. Lax
            ' means it is validated only where a definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value XmlSchemaAny uses for an unbounded maxOccurs, so this
            ' slot is written out as maxOccurs="unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            ' Items are added in sequence order, and that order fixes the XML order: any inline
            ' schema elements must come before the diffgram element.
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
            ' The rows travel as a diffgram. MinOccurs 1 with the default MaxOccurs of 1 requires
            ' exactly one diffgram element.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            ' With any2 in place the sequence is complete: zero or more schema elements followed
            ' by exactly one diffgram.
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed attributes tell the reader which data set namespace and which typed table
            ' class to rebuild. Renaming the class without changing this string would break that
            ' match.
            attribute1.FixedValue = ds.Namespace
            ' Attribute order carries no meaning in XML, so only the two fixed values matter to a
            ' reader.
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The OrderItemsDataTable method below sets this same attribute to its own class name.
            ' Apart from that string, the two methods build identical types.
            attribute2.FixedValue = "OrdersDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the content model of type, the part that says which child
            ' elements a table element may hold.
            type.Particle = sequence
            ' GetSchemaSerializable returns the schema of the whole data set, not of this table
            ' alone. Both table methods in this file therefore register one and the same schema,
            ' which is why the comparison below matters once both have been asked for.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is only needed when the target namespace is already registered. Otherwise
            ' the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 will hold the data set schema, written once. s2 is a scratch buffer rewritten
                ' for each schema already registered under the same target namespace, so two
                ' buffers suffice however many candidates there are.
                Dim s1 As IO.MemoryStream = New IO.MemoryStream
                Dim s2 As IO.MemoryStream = New IO.MemoryStream
                Try
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' s1 is filled once here and afterwards only rewound, never rewritten, inside
                    ' the loop.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace argument returns every schema registered for
                    ' that namespace, so several candidates may be compared before the method
                    ' decides whether to add.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Xml.Schema.XmlSchema)
                        ' s2 is reused for every schema already in the set. Truncating it stops
                        ' bytes from a longer earlier schema from trailing into this comparison.
                        s2.SetLength(0)
                        ' Both schemas are written by the same XmlSchema.Write, so equality is
                        ' judged on serialised bytes. Two schemas that describe the same data but
                        ' serialise differently, for example with items in another order, count as
                        ' different.
                        schema.Write(s2)
                        ' Comparing lengths first is cheap and skips byte comparison for schemas
                        ' that cannot be identical.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their end after Write, so they must be rewound
                            ' before the byte scan.
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads one byte from each stream per step and stops at the end of s1
                            ' or at the first pair that differs. The lengths are already equal, so
                            ' s2 never runs out first.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means the set already holds this schema. The
                            ' type is returned without adding a second copy, which would otherwise
                            ' clash on the same target namespace.
                            If (s1.Position = s1.Length) Then
                                ' Example: if dsSchema writes 4,096 bytes and a registered schema
                                ' also writes 4,096 bytes that all match, the scan stops with s1
                                ' at position 4,096, equal to its length. The type is then
                                ' returned here and xs keeps its existing copy.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally closes both streams on every exit, including the early Return
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace is new, or when no schema under it serialises to the same
            ' bytes.
            xs.Add(dsSchema)
            ' Both exits return the same type object. They differ only in whether xs gained the
            ' data set schema on this call.
            Return type
        End Function
        
        ''' <summary>
        ''' One cached DataColumn per column of the Orders table, 57 fields in all, each returned as
        ''' is by its Column property. Passing such a column object to a row's indexer avoids
        ''' looking the column up by name on every read or write.
        ''' </summary>
        Private columnOrderID As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnDelContactName As Global.System.Data.DataColumn
        
        Private columnDelAddress1 As Global.System.Data.DataColumn
        
        Private columnDelAddress2 As Global.System.Data.DataColumn
        
        Private columnDelTown As Global.System.Data.DataColumn
        
        Private columnDelCounty As Global.System.Data.DataColumn
        
        Private columnDelPostCode As Global.System.Data.DataColumn
        
        Private columnDelCountry As Global.System.Data.DataColumn
        
        Private columnOrderDate As Global.System.Data.DataColumn
        
        Private columnCcNumber As Global.System.Data.DataColumn
        
        Private columnCcCardType As Global.System.Data.DataColumn
        
        Private columnCcIssueNo As Global.System.Data.DataColumn
        
        Private columnCcNameOnCard As Global.System.Data.DataColumn
        
        Private columnCcAuthCode As Global.System.Data.DataColumn
        
        Private columnCcValidFrom As Global.System.Data.DataColumn
        
        Private columnCcValidTo As Global.System.Data.DataColumn
        
        Private columnCarriageTaxCode As Global.System.Data.DataColumn
        
        Private columnContactName As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnDelCompanyName As Global.System.Data.DataColumn
        
        Private columnTelephone As Global.System.Data.DataColumn
        
        Private columnTaxable As Global.System.Data.DataColumn
        
        Private columnOrderTakenBy As Global.System.Data.DataColumn
        
        Private columnGlobalNominalCode As Global.System.Data.DataColumn
        
        Private columnBankAccount As Global.System.Data.DataColumn
        
        Private columnCarriageNominalCode As Global.System.Data.DataColumn
        
        Private columnCarriageTaxAmount As Global.System.Data.DataColumn
        
        Private columnInvoiceSOPType As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnDespatchDate As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnInsertAs As Global.System.Data.DataColumn
        
        Private columnPaymentRef As Global.System.Data.DataColumn
        
        Private columnGlobalDetails As Global.System.Data.DataColumn
        
        Private columnGlobalTaxCode As Global.System.Data.DataColumn
        
        Private columnSageSupplierAcc As Global.System.Data.DataColumn
        
        Private columnCOURIER As Global.System.Data.DataColumn
        
        Private columnConsignmentNo As Global.System.Data.DataColumn
        
        Private columnCarriageDeptNumber As Global.System.Data.DataColumn
        
        Private columnGlobalDeptNumber As Global.System.Data.DataColumn
        
        Private columnOrderDiscountAmount As Global.System.Data.DataColumn
        
        Private columnOrderDiscount As Global.System.Data.DataColumn
        
        Private columnPaymentAmount As Global.System.Data.DataColumn
        
        Private columnInvoiceRef As Global.System.Data.DataColumn
        
        Private columnTransactionInvoiceRef As Global.System.Data.DataColumn
        
        Private columnCarriage As Global.System.Data.DataColumn
        
        Private columnProjectRef As Global.System.Data.DataColumn
        
        Private columnQuoteExpires As Global.System.Data.DataColumn
        
        Private columnQuoteStatus As Global.System.Data.DataColumn
        
        Private columnNetValueDiscount As Global.System.Data.DataColumn
        
        Private columnMemoFileUrl As Global.System.Data.DataColumn
        
        Private columnMemoFileName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named "Orders", the name under which a data set's Tables
        ''' collection finds it and under which its rows are written to XML. InitClass runs between
        ''' BeginInit and EndInit, the same bracketing the OrderItems constructor uses, so set-up is
        ''' finished before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Orders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over the table-level settings of an existing table but copies none of its columns
        ''' or rows. It calls neither InitClass nor InitVars, so every column field stays Nothing
        ''' until something binds it. The settings follow the same copy-only-if-different rule as
        ''' the OrderItems constructor of this shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Example: a source table with CaseSensitive True inside a data set with CaseSensitive
            ' False gives this table True. If both were False the property is not set here, so
            ' this table keeps following the case sensitivity of whatever data set it is later
            ' added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores an Orders table from serialised data. The base constructor rebuilds its columns
        ''' and rows, and InitVars is then called, as in the OrderItems serialisation constructor,
        ''' because the base restores the columns but not these fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field directly with no name lookup, so it is
        ''' cheap to call repeatedly. It returns Nothing on a table whose fields have not been
        ''' bound, such as one just made by the Friend constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcCardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcCardType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcIssueNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcIssueNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcNameOnCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcNameOnCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcAuthCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcAuthCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcValidFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcValidFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CcValidToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcValidTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderTakenByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderTakenBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageNominalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageNominalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvoiceSOPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSOPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DespatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDespatchDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InsertAsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertAs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SageSupplierAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSageSupplierAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COURIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConsignmentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignmentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarriageDeptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriageDeptNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlobalDeptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobalDeptNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDiscountAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDiscount
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(), _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class OrderItemsDataTable
        Inherits TypedTableBase(Of OrderItemsRow)

        ''' <summary>
        ''' These fields cache the column objects. They are valid only after InitClass or InitVars
        ''' has run.
        ''' </summary>
        Private columnOrderID As DataColumn

        ''' <summary>
        ''' Like columnOrderID above, each field points at one column of this table. The field order
        ''' matches the order of the Columns.Add calls in InitClass, though it has no effect of its
        ''' own.
        ''' </summary>
        Private columnProductCode As DataColumn

        Private columnDescription As DataColumn

        Private columnTaxCode As DataColumn

        Private columnComment1 As DataColumn

        Private columnComment2 As DataColumn

        Private columnLocation As DataColumn

        Private columnItemType As DataColumn

        Private columnWeight As DataColumn

        Private columnPrice As DataColumn

        Private columnQuantity As DataColumn

        Private columnNominalCode As DataColumn

        Private columnAlwaysUseThisNominalCode As DataColumn

        Private columnAlwaysUseThisTaxCode As DataColumn

        Private columnDetails As DataColumn

        Private columnDeptNumber As DataColumn

        Private columnCategory As DataColumn

        Private columnSageSupplierAcc As DataColumn

        Private columnItemDiscount As DataColumn

        Private columnItemDiscountAmount As DataColumn

        Private columnBarCode As DataColumn

        Private columnExRef As DataColumn

        Private columnTaxAmount As DataColumn

        Private columnExternalOrderReference As DataColumn

        Private columnJobReference As DataColumn

        Private columnItemProjectRef As DataColumn

        Private columnOnlyUseSoiDiscounts As DataColumn

        Private columnSortOrder As DataColumn

        Private columnCostPrice As DataColumn

        ''' <summary>
        ''' The only OrderItems constructor that calls InitClass, so it alone creates the 29
        ''' columns. The Friend constructor creates none, and the serialisation constructor relies
        ''' on the base to restore them.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "OrderItems"
            ' BeginInit and EndInit bracket the column setup, so pending settings such as
            ' expressions and constraints are applied once the set-up is complete.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Adds no columns and no rows of its own. The new table starts empty, and its column
        ''' fields stay Nothing until columns are added and InitVars binds the fields to them.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Only settings that differ from the owning data set are copied, so settings equal to
            ' the data set's are left at the table defaults. table.DataSet must not be Nothing or
            ' these lines throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialised data, and
            ' InitVars then binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' These properties return the fields declared above. On a new table InitClass fills them;
        ''' after Clone or deserialisation InitVars does. Either way each property returns the
        ''' column belonging to this table rather than to a source table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OrderIDColumn() As DataColumn
            Get
                Return Me.columnOrderID
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ProductCodeColumn() As DataColumn
            Get
                Return Me.columnProductCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TaxCodeColumn() As DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Comment1Column() As DataColumn
            Get
                Return Me.columnComment1
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Comment2Column() As DataColumn
            Get
                Return Me.columnComment2
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LocationColumn() As DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemTypeColumn() As DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property WeightColumn() As DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property QuantityColumn() As DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NominalCodeColumn() As DataColumn
            Get
                Return Me.columnNominalCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AlwaysUseThisNominalCodeColumn() As DataColumn
            Get
                Return Me.columnAlwaysUseThisNominalCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AlwaysUseThisTaxCodeColumn() As DataColumn
            Get
                Return Me.columnAlwaysUseThisTaxCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DetailsColumn() As DataColumn
            Get
                Return Me.columnDetails
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DeptNumberColumn() As DataColumn
            Get
                Return Me.columnDeptNumber
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CategoryColumn() As DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SageSupplierAccColumn() As DataColumn
            Get
                Return Me.columnSageSupplierAcc
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDiscountColumn() As DataColumn
            Get
                Return Me.columnItemDiscount
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDiscountAmountColumn() As DataColumn
            Get
                Return Me.columnItemDiscountAmount
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BarCodeColumn() As DataColumn
            Get
                Return Me.columnBarCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExRefColumn() As DataColumn
            Get
                Return Me.columnExRef
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TaxAmountColumn() As DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExternalOrderReferenceColumn() As DataColumn
            Get
                Return Me.columnExternalOrderReference
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property JobReferenceColumn() As DataColumn
            Get
                Return Me.columnJobReference
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemProjectRefColumn() As DataColumn
            Get
                Return Me.columnItemProjectRef
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OnlyUseSoiDiscountsColumn() As DataColumn
            Get
                Return Me.columnOnlyUseSoiDiscounts
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SortOrderColumn() As DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CostPriceColumn() As DataColumn
            Get
                Return Me.columnCostPrice
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) keeps Count out of design-time property grids; beyond that it adds
        ''' nothing to Rows.Count.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges is called, so this
                ' is not a count of live lines.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) returns the first row as an OrderItemsRow. The cast holds
        ''' because this table creates every row through NewRowFromBuilder, which returns an
        ''' OrderItemsRow.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As OrderItemsRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), OrderItemsRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events. Each On... override below raises its typed event right after the base
        ''' one, passing the row as an OrderItemsRow. Handlers attached here therefore always run
        ''' after any untyped handler for the same change.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event OrderItemsRowChanging As OrderItemsRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event OrderItemsRowChanged As OrderItemsRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event OrderItemsRowDeleting As OrderItemsRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event OrderItemsRowDeleted As OrderItemsRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add goes through OnRowChanging and OnRowChanged with the Add action, so the typed
        ''' changing and changed events fire for the new row, each after its untyped counterpart. A
        ''' row from another table can be brought in with ImportRow instead.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddOrderItemsRow(ByVal row As OrderItemsRow)
            ' The row should come from this table's NewRow. A row that already belongs to a table
            ' makes Rows.Add throw ArgumentException.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns it. ItemType, Weight, Quantity,
        ''' ItemDiscount, ItemDiscountAmount, SortOrder and the three Boolean flags are value-type
        ''' parameters. This overload therefore always stores a number or a flag in them and cannot
        ''' leave any of them DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddOrderItemsRow( _
                    ByVal OrderID As String, _
                    ByVal ProductCode As String, _
                    ByVal Description As String, _
                    ByVal TaxCode As String, _
                    ByVal Comment1 As String, _
                    ByVal Comment2 As String, _
                    ByVal Location As String, _
                    ByVal ItemType As Integer, _
                    ByVal Weight As Double, _
                    ByVal Price As String, _
                    ByVal Quantity As Double, _
                    ByVal NominalCode As String, _
                    ByVal AlwaysUseThisNominalCode As Boolean, _
                    ByVal AlwaysUseThisTaxCode As Boolean, _
                    ByVal Details As String, _
                    ByVal DeptNumber As String, _
                    ByVal Category As String, _
                    ByVal SageSupplierAcc As String, _
                    ByVal ItemDiscount As Double, _
                    ByVal ItemDiscountAmount As Double, _
                    ByVal BarCode As String, _
                    ByVal ExRef As String, _
                    ByVal TaxAmount As String, _
                    ByVal ExternalOrderReference As String, _
                    ByVal JobReference As String, _
                    ByVal ItemProjectRef As String, _
                    ByVal OnlyUseSoiDiscounts As Boolean, _
                    ByVal SortOrder As Integer, _
                    ByVal CostPrice As String _
                ) As OrderItemsRow
            ' NewRow applies the column defaults first. The ItemArray assignment below then
            ' overwrites every column, including the three that default to False, so those
            ' defaults have no effect on rows made here.
            Dim rowOrderItemsRow As OrderItemsRow = CType(Me.NewRow, OrderItemsRow)
            ' ItemArray assigns by position, so this order must match the column order of the
            ' table exactly, all 29 values. Adding, removing or reordering a column means changing
            ' this list.
            Dim columnValuesArray() As Object = New Object() {OrderID, ProductCode, Description, TaxCode, Comment1, Comment2, Location, ItemType, Weight, Price, Quantity, NominalCode, AlwaysUseThisNominalCode, AlwaysUseThisTaxCode, Details, DeptNumber, Category, SageSupplierAcc, ItemDiscount, ItemDiscountAmount, BarCode, ExRef, TaxAmount, ExternalOrderReference, JobReference, ItemProjectRef, OnlyUseSoiDiscounts, SortOrder, CostPrice}
            ' Each value is converted to its column's type as it is stored. A value that cannot be
            ' converted throws here, before Rows.Add, so the table is left unchanged.
            rowOrderItemsRow.ItemArray = columnValuesArray
            ' Rows.Add can throw, for example on a constraint violation. In that case the row is
            ' not added and nothing is returned.
            Me.Rows.Add(rowOrderItemsRow)
            ' The row is already in the table with state Added. Later edits to it raise the change
            ' events and leave its state Added.
            Return rowOrderItemsRow
        End Function

        ''' <summary>
        ''' Clone copies the structure only, that is the columns, their settings and the
        ''' constraints, and never the rows. The result is an empty table of the same shape.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the copy through CreateInstance, which is why this cast to
            ' the typed table succeeds.
            Dim cln As OrderItemsDataTable = CType(MyBase.Clone, OrderItemsDataTable)
            ' The cloned columns are new objects. Without rebinding, the column fields would still
            ' point at the source table's columns.
            cln.InitVars()
            ' The copy comes back with its own column fields bound and no rows.
            Return cln
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base Clone and Copy so that copies stay typed as OrderItemsDataTable.
            Return New OrderItemsDataTable
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Columns are looked up by name. A name missing from the table leaves the field
            ' Nothing instead of raising an error, so the matching Column property then returns
            ' Nothing.
            Me.columnOrderID = Me.Columns("OrderID")
            Me.columnProductCode = Me.Columns("ProductCode")
            Me.columnDescription = Me.Columns("Description")
            Me.columnTaxCode = Me.Columns("TaxCode")
            Me.columnComment1 = Me.Columns("Comment1")
            Me.columnComment2 = Me.Columns("Comment2")
            Me.columnLocation = Me.Columns("Location")
            Me.columnItemType = Me.Columns("ItemType")
            Me.columnWeight = Me.Columns("Weight")
            Me.columnPrice = Me.Columns("Price")
            Me.columnQuantity = Me.Columns("Quantity")
            Me.columnNominalCode = Me.Columns("NominalCode")
            Me.columnAlwaysUseThisNominalCode = Me.Columns("AlwaysUseThisNominalCode")
            Me.columnAlwaysUseThisTaxCode = Me.Columns("AlwaysUseThisTaxCode")
            Me.columnDetails = Me.Columns("Details")
            Me.columnDeptNumber = Me.Columns("DeptNumber")
            Me.columnCategory = Me.Columns("Category")
            Me.columnSageSupplierAcc = Me.Columns("SageSupplierAcc")
            Me.columnItemDiscount = Me.Columns("ItemDiscount")
            Me.columnItemDiscountAmount = Me.Columns("ItemDiscountAmount")
            Me.columnBarCode = Me.Columns("BarCode")
            Me.columnExRef = Me.Columns("ExRef")
            Me.columnTaxAmount = Me.Columns("TaxAmount")
            Me.columnExternalOrderReference = Me.Columns("ExternalOrderReference")
            Me.columnJobReference = Me.Columns("JobReference")
            Me.columnItemProjectRef = Me.Columns("ItemProjectRef")
            Me.columnOnlyUseSoiDiscounts = Me.Columns("OnlyUseSoiDiscounts")
            Me.columnSortOrder = Me.Columns("SortOrder")
            ' InitVars must name every column that InitClass creates. A column added in InitClass
            ' but left out here would work on a new table, yet its Column property would return
            ' Nothing after Clone or deserialisation.
            Me.columnCostPrice = Me.Columns("CostPrice")
        End Sub

        
        ''' <summary>
        ''' Creates the 29 columns of a new table, and the order of the Columns.Add calls fixes
        ''' their ordinals: OrderID is 0, ItemType 7, Price 9 and CostPrice 28. Running it on a
        ''' table that already has these columns throws, because Columns.Add refuses a duplicate
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column stores its own value, since the expression argument is Nothing. It is
            ' written to XML as a child element of the row rather than as an attribute.
            Me.columnOrderID = New Global.System.Data.DataColumn("OrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderID)
            Me.columnProductCode = New Global.System.Data.DataColumn("ProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnComment1 = New Global.System.Data.DataColumn("Comment1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment1)
            Me.columnComment2 = New Global.System.Data.DataColumn("Comment2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment2)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            ' ItemType and SortOrder are the only Integer columns; Weight, Quantity, ItemDiscount
            ' and ItemDiscountAmount are the Double ones.
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            ' Price, TaxAmount and CostPrice are declared as String columns, so values read from
            ' them are text. Code doing arithmetic with them must convert them first.
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnNominalCode = New Global.System.Data.DataColumn("NominalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominalCode)
            Me.columnAlwaysUseThisNominalCode = New Global.System.Data.DataColumn("AlwaysUseThisNominalCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlwaysUseThisNominalCode)
            Me.columnAlwaysUseThisTaxCode = New Global.System.Data.DataColumn("AlwaysUseThisTaxCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlwaysUseThisTaxCode)
            Me.columnDetails = New Global.System.Data.DataColumn("Details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetails)
            Me.columnDeptNumber = New Global.System.Data.DataColumn("DeptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptNumber)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnSageSupplierAcc = New Global.System.Data.DataColumn("SageSupplierAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSageSupplierAcc)
            Me.columnItemDiscount = New Global.System.Data.DataColumn("ItemDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount)
            Me.columnItemDiscountAmount = New Global.System.Data.DataColumn("ItemDiscountAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmount)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnExRef = New Global.System.Data.DataColumn("ExRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExRef)
            Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.columnExternalOrderReference = New Global.System.Data.DataColumn("ExternalOrderReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalOrderReference)
            Me.columnJobReference = New Global.System.Data.DataColumn("JobReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobReference)
            Me.columnItemProjectRef = New Global.System.Data.DataColumn("ItemProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemProjectRef)
            Me.columnOnlyUseSoiDiscounts = New Global.System.Data.DataColumn("OnlyUseSoiDiscounts", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnlyUseSoiDiscounts)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnCostPrice = New Global.System.Data.DataColumn("CostPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPrice)
            ' Defaults are set once the columns exist and apply to rows created afterwards. A row
            ' from NewOrderItemsRow starts with False in these three flags, while every other
            ' column, having no default, starts as DBNull.
            Me.columnAlwaysUseThisNominalCode.DefaultValue = CType(false,Boolean)
            Me.columnAlwaysUseThisTaxCode.DefaultValue = CType(false,Boolean)
            Me.columnOnlyUseSoiDiscounts.DefaultValue = CType(false,Boolean)
        End Sub
        
        ''' <summary>
        ''' Returns a row that is not yet in the table. It carries the defaults and joins the table
        ''' only when passed to AddOrderItemsRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOrderItemsRow() As OrderItemsRow
            Return CType(Me.NewRow,OrderItemsRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this each time it creates a row, so every row of this table is an
        ''' OrderItemsRow. The casts in Item, NewOrderItemsRow and the event overrides all depend on
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrderItemsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds; the base uses this when it creates arrays
        ''' of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrderItemsRow)
        End Function
        
        ''' <summary>
        ''' Called after a change to a row has been applied. Untyped RowChanged handlers run first,
        ''' then OrderItemsRowChanged handlers receive the row as an OrderItemsRow together with the
        ''' action that was applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrderItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent OrderItemsRowChanged(Me, New OrderItemsRowChangeEvent(CType(e.Row,OrderItemsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Called before a change is applied. A handler of either changing event can reject the
        ''' change by throwing, and the typed handlers run after the untyped ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrderItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent OrderItemsRowChanging(Me, New OrderItemsRowChangeEvent(CType(e.Row,OrderItemsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Called after a row has been marked deleted. Handlers of OrderItemsRowDeleted can still
        ''' read the values the row had before the edit through DataRowVersion.Original, where the
        ''' row has them, but not its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrderItemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrderItemsRowDeleted(Me, New OrderItemsRowChangeEvent(CType(e.Row,OrderItemsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Called before a row is marked deleted, while handlers can still read its current values
        ''' and can stop the delete by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrderItemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrderItemsRowDeleting(Me, New OrderItemsRowChangeEvent(CType(e.Row,OrderItemsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Works as RemoveOrdersRow does for orders: OrderItemsRowDeleting and OrderItemsRowDeleted
        ''' fire, then the row leaves Rows and becomes detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOrderItemsRow(ByVal row As OrderItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer calls this through the XmlSchemaProviderAttribute on the class to get the
        ''' XML shape of an OrderItemsDataTable. The steps match those of OrdersDataTable's method
        ''' line for line, and the only value that differs is tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsOrders is built on every call, so the namespace and schema read from it
            ' come from the data set's definition, not from any data the caller holds.
            Dim ds As DsOrders = New DsOrders()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram required here as well; a table element without one
            ' does not match this type.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Read from a fresh DsOrders, so this fixed namespace equals the one the Orders
            ' table's type carries; the two tables share one data set namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OrderItemsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the same data set schema that the Orders method registers. Whichever of the
            ' two methods runs first adds it; the other then finds it registered and compares
            ' bytes instead of adding it a second time.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Example: once the Orders method has added the schema to xs, a call here finds the
            ' namespace and writes the schema into s1. It then finds a registered copy of the same
            ' length and bytes, and returns type without calling Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once before the loop, because the data set schema stays the same for
                    ' every candidate it is compared with.
                    dsSchema.Write(s1)
                    ' Candidates are fetched by the data set schema's own target namespace, the
                    ' same key that xs.Contains checked above.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate of another length, say 4,100 bytes against 4,096, is ruled
                        ' out without reading any of its bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams in step from their start. The body is empty
                            ' because ReadByte in the condition does all the advancing.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a scan that reaches the end of s1 ends the method early. Any
                            ' other candidate lets the loop go on to the next one, and after the
                            ' last candidate the schema is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' After this Add, a later call for either table takes the comparison branch above
            ' instead of adding the schema again.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
