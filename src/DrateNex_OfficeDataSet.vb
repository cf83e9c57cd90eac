' Defines part of a typed ADO.NET DataSet with two strongly typed tables: a sales-invoice table
' and an HSN tax-rate table. Each table describes its columns once, in a fixed order that later
' code relies on. New rows come from the base NewRow, which calls back into NewRowFromBuilder so
' that every row is the table's typed row class. Row change and delete notifications from the base
' DataTable are passed on as typed events, but only when something has subscribed to them. For XML
' serialization, a shared schema method returns a small wrapper type and adds the DataSet's full
' schema to the caller's schema set, skipping it when an identical schema is already there.
Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Sale_InvoiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sale_InvoiceRow)

        ''' <summary>
        ''' Builds the invoice table's schema: it creates each column, adds it to the table, and
        ''' then applies constraints and limits. The order of the Columns.Add calls fixes each
        ''' column's ordinal, and anything that fills rows by position, such as an ItemArray,
        ''' depends on that order. Every column uses MappingType.Element, so it is written to XML as
        ''' a child element and not as an attribute. Apart from id, no column sets AllowDBNull, so
        ''' the others keep the DataColumn default and accept DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            ' id is column 0, so any positional value array for this table must put the key first.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' Names with spaces, such as "Invoice ID", are the real column names to pass to
            ' Columns or row indexers. The fields holding the columns use underscores in place of
            ' the spaces.
            Me.columnInvoice_ID = New Global.System.Data.DataColumn("Invoice ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_ID)
            Me.columnInvoice_Date = New Global.System.Data.DataColumn("Invoice Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Date)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnDue_Date = New Global.System.Data.DataColumn("Due Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue_Date)
            Me.columnBusiness_Name = New Global.System.Data.DataColumn("Business Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiness_Name)
            Me.columnBilling_Address = New Global.System.Data.DataColumn("Billing Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilling_Address)
            Me.columnShipping_Address = New Global.System.Data.DataColumn("Shipping Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipping_Address)
            Me.columnCompany_Code = New Global.System.Data.DataColumn("Company Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Code)
            Me.columnAdvance = New Global.System.Data.DataColumn("Advance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvance)
            ' The column name contains underscore-plus-space pairs, and each pair becomes a double
            ' underscore in the field name, so look the column up by the exact string shown.
            Me.columnEco__Ope__GSTTin = New Global.System.Data.DataColumn("Eco_ Ope_ GSTTin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEco__Ope__GSTTin)
            Me.columnEco__Merchant_Id = New Global.System.Data.DataColumn("Eco_ Merchant Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEco__Merchant_Id)
            ' The monetary totals from here to Grand Total are stored as Double, so values are
            ' binary floating point and not Decimal.
            Me.columnTotal_Invoice = New Global.System.Data.DataColumn("Total Invoice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Invoice)
            Me.columnTotal_Discount = New Global.System.Data.DataColumn("Total Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Discount)
            Me.columnTotal_Taxable = New Global.System.Data.DataColumn("Total Taxable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Taxable)
            Me.columnTotal_Tax = New Global.System.Data.DataColumn("Total Tax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Tax)
            Me.columnTotal_IGST = New Global.System.Data.DataColumn("Total IGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IGST)
            Me.columnTotal_SGST = New Global.System.Data.DataColumn("Total SGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_SGST)
            Me.columnTotal_CGST = New Global.System.Data.DataColumn("Total CGST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_CGST)
            Me.columnTotal_CESS = New Global.System.Data.DataColumn("Total CESS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_CESS)
            Me.columnGrand_Total = New Global.System.Data.DataColumn("Grand Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrand_Total)
            Me.columnGST_Tin = New Global.System.Data.DataColumn("GST Tin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_Tin)
            Me.columnRole = New Global.System.Data.DataColumn("Role", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRole)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnOverAllDiscount = New Global.System.Data.DataColumn("OverAllDiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverAllDiscount)
            Me.columnPOSOverAllDiscounnt = New Global.System.Data.DataColumn("POSOverAllDiscounnt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSOverAllDiscounnt)
            Me.columnPOSfinalpayment = New Global.System.Data.DataColumn("POSfinalpayment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSfinalpayment)
            Me.columnRoundUpValue = New Global.System.Data.DataColumn("RoundUpValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundUpValue)
            Me.columnGSTRATE = New Global.System.Data.DataColumn("GSTRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRATE)
            Me.columnGSTDISCOUNT = New Global.System.Data.DataColumn("GSTDISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDISCOUNT)
            Me.columnCounter_Name = New Global.System.Data.DataColumn("Counter_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter_Name)
            Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties only record naming metadata for this column: the row
            ' property, the table property, the field name and the user-facing column name. They
            ' add no constraint and do not change how values are stored.
            Me.columnUser_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "User_ID")
            Me.columnUser_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "User_IDColumn")
            Me.columnUser_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnUser_ID")
            Me.columnUser_ID.ExtendedProperties.Add("Generator_UserColumnName", "User_ID")
            MyBase.Columns.Add(Me.columnUser_ID)
            Me.columnSalesman_ID = New Global.System.Data.DataColumn("Salesman_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesman_ID)
            Me.columnIsUpload = New Global.System.Data.DataColumn("IsUpload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpload)
            Me.columnCashAmount = New Global.System.Data.DataColumn("CashAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashAmount)
            Me.columnChangeAmount = New Global.System.Data.DataColumn("ChangeAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeAmount)
            ' Passing True makes this unique constraint the table's primary key on id. That key is
            ' what lets Rows.Find locate a row by id, and adding a second row with the same id
            ' throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            ' With seed -1 and step -1, rows created in memory get ids -1, -2, -3 and so on. These
            ' values are distinct and negative.
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = False
            ' Because id is ReadOnly, assigning it on a row that has already been added throws.
            ' Its value comes only from auto-increment or from data loaded into the table.
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            ' MaxLength applies to string columns only. Assigning a longer string throws, so a
            ' 51-character Invoice ID is rejected while 50 characters is accepted.
            Me.columnInvoice_ID.MaxLength = 50
            Me.columnReference.MaxLength = 50
            ' 2147483647 is Integer.MaxValue, which leaves Business Name, and the other columns
            ' given this value, with no practical length limit.
            Me.columnBusiness_Name.MaxLength = 2147483647
            Me.columnBilling_Address.MaxLength = 2147483647
            Me.columnShipping_Address.MaxLength = 2147483647
            Me.columnAdvance.MaxLength = 50
            Me.columnEco__Ope__GSTTin.MaxLength = 2147483647
            Me.columnEco__Merchant_Id.MaxLength = 2147483647
            Me.columnGST_Tin.MaxLength = 50
            Me.columnRole.MaxLength = 50
            Me.columnMonth.MaxLength = 50
            Me.columnCounter_Name.MaxLength = 100
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewSale_InvoiceRow() As Sale_InvoiceRow
            ' NewRow calls NewRowFromBuilder, so the cast always succeeds. The row it returns is
            ' detached, with RowState Detached, until it is added to Rows.
            Return CType(Me.NewRow, Sale_InvoiceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this whenever it needs a row object. Returning the typed row
            ' here is what makes every row in the table a Sale_InvoiceRow.
            Return New Sale_InvoiceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base DataTable uses this type when it builds typed row arrays, so it must match
            ' the class made in NewRowFromBuilder.
            Return GetType(Sale_InvoiceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed Sale_InvoiceRowChanged event fires.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing field skips building the event-args object when no
            ' handler is attached. RaiseEvent would otherwise do nothing.
            If (Not (Me.Sale_InvoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent Sale_InvoiceRowChanged(Me, New Sale_InvoiceRowChangeEvent(CType(e.Row, Sale_InvoiceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The Changing event fires before the change is committed. A handler that throws here
            ' aborts the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.Sale_InvoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent Sale_InvoiceRowChanging(Me, New Sale_InvoiceRowChangeEvent(CType(e.Row, Sale_InvoiceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked Deleted. The row is still in Rows at this point, and
            ' reading its current values throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.Sale_InvoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent Sale_InvoiceRowDeleted(Me, New Sale_InvoiceRowChangeEvent(CType(e.Row, Sale_InvoiceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion takes effect. A handler that throws stops the delete, so the
            ' row keeps its prior state.
            MyBase.OnRowDeleting(e)
            If (Not (Me.Sale_InvoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent Sale_InvoiceRowDeleting(Me, New Sale_InvoiceRowChangeEvent(CType(e.Row, Sale_InvoiceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemoveSale_InvoiceRow(ByVal row As Sale_InvoiceRow)
            ' Rows.Remove deletes the row and accepts the change at once. The row is gone from
            ' Rows with no Deleted state left, so a later adapter Update sends no delete for it;
            ' call Delete on the row instead if the database row must be removed.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema. No data goes through it.
            Dim ds As DrateNex_OfficeDataSet = New DrateNex_OfficeDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for "unbounded" occurrences of the XSD element.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Sale_InvoiceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema set may already hold schemas for this target namespace. Each one is
            ' serialized and compared byte by byte with the DataSet schema. If one matches, the
            ' wrapper type is returned without adding a duplicate, so calling this again with the
            ' same set changes nothing.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        ' Otherwise leftover bytes from the previous schema would change its
                        ' length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized lengths are passed over without reading
                        ' any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' This advances through both streams together while the bytes keep
                            ' matching, and stops at the first mismatch or at the end of s1.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' The candidate counts as the same schema when the scan leaves s1 at
                            ' its end. In that case the method returns early and the Finally block
                            ' still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This is reached when no stored schema matched, or when the namespace had no schemas
            ' at all. The DataSet schema is then added to the caller's set before the wrapper type
            ' is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class HSNDataTable
        Inherits Global.System.Data.TypedTableBase(Of HSNRow)

        ''' <summary>
        ''' These fields hold the table's DataColumn objects. The column properties below return
        ''' them, so they must be set again whenever the table is built without running its normal
        ''' setup.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn

        Private columnHSN_Code As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnChannel As Global.System.Data.DataColumn

        Private columnIGST As Global.System.Data.DataColumn

        Private columnCGST As Global.System.Data.DataColumn

        Private columnSGST As Global.System.Data.DataColumn

        Private columnCESS As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that column and constraint setup is
            ' treated as one initialization. TableName is set first so the table already has its
            ' name while it is being built.
            MyBase.New()
            Me.TableName = "HSN"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. For example, two CultureInfo objects
            ' that both print "en-US" count as equal, and no Locale is set.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialized data. InitVars then runs so
            ' the column fields above are set for the restored table as well.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property HSN_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSN_Code
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ChannelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChannel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property IGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCESS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted, because they stay in Rows until
                ' AcceptChanges is called. This count can therefore be larger than the number of
                ' live rows.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As HSNRow
            Get
                ' The index is passed straight to Rows, so an index outside 0 to Count - 1 throws.
                ' The row is returned even if it is marked Deleted.
                Return CType(Me.Rows(index), HSNRow)
            End Get
        End Property

        ''' <summary>
        ''' The four events below carry the row already cast to HSNRow. They fire only from the
        ''' table's overridden row-change handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event HSNRowChanging As HSNRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event HSNRowChanged As HSNRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event HSNRowDeleting As HSNRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event HSNRowDeleted As HSNRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddHSNRow(ByVal row As HSNRow)
            ' Adds a row made by NewRow. Adding a row that already belongs to a table, or one
            ' whose key is already taken, throws.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddHSNRow(ByVal HSN_Code As String, ByVal Description As String, ByVal Channel As String, ByVal IGST As Double, ByVal CGST As Double, ByVal SGST As Double, ByVal CESS As Double) As HSNRow
            ' Values are placed by position and must follow the column order ID, HSN_Code,
            ' Description, Channel, IGST, CGST, SGST, CESS. Nothing in the first slot leaves ID
            ' unassigned, so it keeps the column's default or generated value. For example,
            ' AddHSNRow("1001", "Tea", "Retail", 5, 2.5, 2.5, 0) stores 5 in IGST and 0 in CESS.
            Dim rowHSNRow As HSNRow = CType(Me.NewRow, HSNRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, HSN_Code, Description, Channel, IGST, CGST, SGST, CESS}
            rowHSNRow.ItemArray = columnValuesArray
            ' The row joins the table here, so constraint checks and the HSNRowChanging and
            ' HSNRowChanged events happen during this call.
            Me.Rows.Add(rowHSNRow)
            Return rowHSNRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindByID(ByVal ID As Integer) As HSNRow
            ' Rows.Find looks the value up in the table's primary key. It returns Nothing when no
            ' row has that ID, and it throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {ID}), HSNRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema only, not the data, and returns an object of this
            ' runtime type, so the cast holds. InitVars then runs on the copy so that its column
            ' fields are set up just as they are after deserialization.
            Dim cln As HSNDataTable = CType(MyBase.Clone, HSNDataTable)
            cln.InitVars()
            Return cln
        End Function

    End Class

End Class
