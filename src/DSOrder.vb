' Declares DSOrder, a typed DataSet with three nested tables: JurnalDataTable, KasDataTable and
' BankDataTable. The constructors shown build columns in InitClass inside BeginInit/EndInit.
' InitVars re-binds the cached column fields by name after deserialization or cloning. Rows come
' from NewRow, which goes through NewRowFromBuilder, so the tables hand out their own typed row
' class, and the row-event overrides forward base DataTable events as typed events carrying that
' row. The shared GetTypedTableSchema of Jurnal and Kas returns a complex type for XML
' serialization and adds the DSOrder schema to the caller's set only when a byte comparison does
' not find it there already.
Partial Class DSOrder
    Inherits DataSet

    Partial Public Class JurnalDataTable
        Inherits Global.System.Data.TypedTableBase(Of JurnalRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            ' Looks each column up by its name, so it only works after the columns exist, for
            ' example after deserialization or cloning; a name missing from Columns leaves its
            ' field as Nothing, and the typed accessors then fail at use rather than here.
            Me.columnno = MyBase.Columns("no")
            Me.columntanggal = MyBase.Columns("tanggal")
            Me.columntanggal1 = MyBase.Columns("tanggal1")
            Me.columnnoreferensi = MyBase.Columns("noreferensi")
            Me.columnketerangan = MyBase.Columns("keterangan")
            Me.columnakun = MyBase.Columns("akun")
            Me.columnno_akun = MyBase.Columns("no_akun")
            Me.columndebit = MyBase.Columns("debit")
            Me.columnkredit = MyBase.Columns("kredit")
            Me.columnsaldo = MyBase.Columns("saldo")
            Me.columnjenisakun = MyBase.Columns("jenisakun")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their positions: no is at 0, and
            ' jenisakun is at 10. Positional values such as an ItemArray must follow it, and money
            ' columns debit, kredit and saldo use Decimal while no uses Long.
            Me.columnno = New DataColumn("no", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnno)
            Me.columntanggal = New DataColumn("tanggal", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntanggal)
            Me.columntanggal1 = New DataColumn("tanggal1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntanggal1)
            Me.columnnoreferensi = New DataColumn("noreferensi", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnnoreferensi)
            Me.columnketerangan = New DataColumn("keterangan", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnketerangan)
            Me.columnakun = New DataColumn("akun", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnakun)
            Me.columnno_akun = New DataColumn("no_akun", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnno_akun)
            Me.columndebit = New DataColumn("debit", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndebit)
            Me.columnkredit = New DataColumn("kredit", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkredit)
            Me.columnsaldo = New DataColumn("saldo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo)
            Me.columnjenisakun = New DataColumn("jenisakun", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnjenisakun)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewJurnalRow() As JurnalRow
            ' NewRow calls the NewRowFromBuilder override below, so the cast to JurnalRow holds
            ' for rows made by this table; the row is detached until it is added to Rows.
            Return CType(Me.NewRow, JurnalRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Supplies the typed row instance for each row the base table creates, which is what
            ' makes the casts in NewJurnalRow and the event overrides valid.
            Return New JurnalRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to expect.
            Return GetType(JurnalRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged listeners see the change before
            ' typed JurnalRowChanged listeners do.
            MyBase.OnRowChanged(e)
            ' JurnalRowChangedEvent is the hidden delegate field behind the event, and it is
            ' Nothing while no handler is attached, so no event object is allocated when nobody
            ' listens.
            If (Not (Me.JurnalRowChangedEvent) Is Nothing) Then
                RaiseEvent JurnalRowChanged(Me, New JurnalRowChangeEvent(CType(e.Row, JurnalRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change is committed, in the same base-then-typed order as
            ' OnRowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.JurnalRowChangingEvent) Is Nothing) Then
                RaiseEvent JurnalRowChanging(Me, New JurnalRowChangeEvent(CType(e.Row, JurnalRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Forwards the deleted notification. The row in e.Row is in the Deleted state by now,
            ' so handlers that read its current column values will get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.JurnalRowDeletedEvent) Is Nothing) Then
                RaiseEvent JurnalRowDeleted(Me, New JurnalRowChangeEvent(CType(e.Row, JurnalRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Forwards the deleting notification while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.JurnalRowDeletingEvent) Is Nothing) Then
                RaiseEvent JurnalRowDeleting(Me, New JurnalRowChangeEvent(CType(e.Row, JurnalRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveJurnalRow(ByVal row As JurnalRow)
            ' Rows.Remove deletes the row and takes it out of the collection at once, unlike
            ' Delete, which only marks it for a later AcceptChanges.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that serializers use for this table: an optional,
            ' unbounded block of XML Schema content followed by one required diffgram element,
            ' both validated laxly.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DSOrder is made only to read its Namespace and its serializable schema; it
            ' is not returned.
            Dim ds As DSOrder = New DSOrder()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any element from the XML Schema namespace, zero or more times; MaxOccurs set to
            ' Decimal.MaxValue stands for unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one or more elements from the diffgram namespace, which carries the row data
            ' and its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table type name, so a reader
            ' can map the XML back to JurnalDataTable.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JurnalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the set has nothing under the dataset's target namespace, the comparison block is
            ' skipped and the schema is added directly below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory so they can be compared byte by byte instead
                ' of by reference.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Visits every schema already registered under the same target namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate, so each schema is written
                        ' into an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Advances both streams together while bytes agree; with equal
                            ' lengths, reaching the end of s1 means the loop ran through every
                            ' position.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' A match returns the type without adding the schema again, so
                            ' repeated calls for the same set do not register duplicate schemas.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as on a
                    ' normal exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no candidate matched, including when the namespace was absent from the
            ' set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class KasDataTable
        Inherits Global.System.Data.TypedTableBase(Of KasRow)

        ''' <summary>
        ''' Cached column objects. InitClass sets them when the table is built, and InitVars sets
        ''' them when columns already exist; the typed properties and row code read them instead of
        ''' looking up by name.
        ''' </summary>
        Private columnno_akun As Global.System.Data.DataColumn

        Private columnakun As Global.System.Data.DataColumn

        Private columntotal As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            ' BeginInit and EndInit wrap column creation so the table finishes its initialization
            ' as a unit once all three columns exist.
            MyBase.New()
            Me.TableName = "Kas"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies settings from an existing table into a new typed table. It dereferences
            ' table.DataSet without a check, so the source table must belong to a DataSet.
            MyBase.New()
            Me.TableName = table.TableName
            ' Properties are copied only where the source differs from its DataSet, so a value
            ' that matches the DataSet is left unset here and keeps following the DataSet's
            ' setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level default to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base serialization constructor restores the columns, and InitVars then binds the
            ' cached fields to them by name; InitClass is not called here, because it would add
            ' the columns a second time.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property no_akunColumn() As Global.System.Data.DataColumn
            Get
                ' Exposes the no_akun column object for use in expressions, sorting or binding
                ' without a string lookup.
                Return Me.columnno_akun
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property akunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnakun
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KasRow
            Get
                ' Indexes by position in Rows; an index out of range throws from the collection,
                ' and the cast holds because rows come from NewRowFromBuilder.
                Return CType(Me.Rows(index), KasRow)
            End Get
        End Property

        ''' <summary>
        ''' Four typed events mirror the base row events; they are raised only from the OnRow
        ''' overrides below, which check for attached handlers first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event KasRowChanging As KasRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event KasRowChanged As KasRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event KasRowDeleting As KasRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event KasRowDeleted As KasRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddKasRow(ByVal row As KasRow)
            ' Adds a row built with NewKasRow; a row already in a table or made by another table
            ' is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddKasRow(ByVal no_akun As String, ByVal akun As String, ByVal total As Decimal) As KasRow
            ' Values are placed by position, so the array order must match the column order in
            ' InitClass; for example, AddKasRow("x", "y", 5D) gives no_akun = "x", akun = "y" and
            ' total = 5.
            Dim rowKasRow As KasRow = CType(Me.NewRow, KasRow)
            Dim columnValuesArray() As Object = New Object() {no_akun, akun, total}
            rowKasRow.ItemArray = columnValuesArray
            ' The row is added to Rows and then returned, so callers get the attached row and can
            ' keep editing it.
            Me.Rows.Add(rowKasRow)
            Return rowKasRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone makes the new table through CreateInstance and copies the schema. The
            ' clone's cached column fields start unset, so InitVars binds them to the copied
            ' columns.
            Dim cln As KasDataTable = CType(MyBase.Clone, KasDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class keeps clones and copies as KasDataTable instead of a plain
            ' DataTable.
            Return New KasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Rebinds the three fields by column name; if a name is absent, that field stays
            ' Nothing.
            Me.columnno_akun = MyBase.Columns("no_akun")
            Me.columnakun = MyBase.Columns("akun")
            Me.columntotal = MyBase.Columns("total")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Column order is no_akun at 0, akun at 1 and total at 2, which is the order AddKasRow
            ' relies on; total is Decimal, so a value that cannot convert fails when assigned.
            Me.columnno_akun = New Global.System.Data.DataColumn("no_akun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_akun)
            Me.columnakun = New Global.System.Data.DataColumn("akun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnakun)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewKasRow() As KasRow
            ' Returns a detached KasRow that gets column defaults; it only joins the table through
            ' AddKasRow or Rows.Add.
            Return CType(Me.NewRow, KasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the base table creates passes through here, which is what makes the KasRow
            ' casts in this class valid.
            Return New KasRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to expect.
            Return GetType(KasRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base listeners are notified before typed KasRowChanged listeners, and the typed
            ' event is raised only when KasRowChangedEvent has a handler.
            MyBase.OnRowChanged(e)
            If (Not (Me.KasRowChangedEvent) Is Nothing) Then
                RaiseEvent KasRowChanged(Me, New KasRowChangeEvent(CType(e.Row, KasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed; an exception thrown by a handler stops the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.KasRowChangingEvent) Is Nothing) Then
                RaiseEvent KasRowChanging(Me, New KasRowChangeEvent(CType(e.Row, KasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is marked Deleted, so handlers cannot read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.KasRowDeletedEvent) Is Nothing) Then
                RaiseEvent KasRowDeleted(Me, New KasRowChangeEvent(CType(e.Row, KasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row's values are still readable, before the deletion is applied.
            MyBase.OnRowDeleting(e)
            If (Not (Me.KasRowDeletingEvent) Is Nothing) Then
                RaiseEvent KasRowDeleting(Me, New KasRowChangeEvent(CType(e.Row, KasRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveKasRow(ByVal row As KasRow)
            ' Removes the row immediately instead of marking it Deleted, so no pending change is
            ' left for an update to apply.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the same schema type as the Jurnal table: an optional, unbounded XML Schema
            ' block followed by a required diffgram element.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSOrder = New DSOrder()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the DSOrder namespace, which ties this table
            ' type to that dataset's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixes the table type name that a reader uses to choose KasDataTable.
            attribute2.FixedValue = "KasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is looked up under its target namespace, so one DSOrder schema
            ' serves every table that asks for it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Compares the DSOrder schema with each schema already in the set under that
                    ' namespace, to decide whether it needs adding.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Clears the scratch stream so that leftovers from a longer previous
                        ' schema do not affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams one byte at a time until s1 ends or a byte
                            ' differs.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' If s1 was read to its end, the schema counts as already present and
                            ' the type is returned without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are closed whether the method returns early, finishes normally
                    ' or throws during Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Registers the dataset schema when no match was found, so later lookups for the same
            ' set take the early-return path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    ''' <summary>
    '''Represents the strongly named DataTable class.
    ''' </summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class BankDataTable
        Inherits Global.System.Data.TypedTableBase(Of BankRow)

        ''' <summary>
        ''' Builds an empty table named Bank with its columns. BeginInit and EndInit wrap InitClass
        ''' in the same way as the Kas table's constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "Bank"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

    End Class

End Class
