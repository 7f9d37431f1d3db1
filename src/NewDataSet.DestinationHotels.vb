' Defines typed tables for destinations, hotels and individual hotels inside the NewDataSet typed
' DataSet. Each table builds its columns in InitClass, and InitVars later rebinds its column
' fields by name after cloning or deserialization. Rows always come from NewRowFromBuilder, so
' every row can be cast to its typed row class. The untyped row events are re-raised as typed
' events. XML serialization calls the shared GetTypedTableSchema, which describes the table's wire
' shape and registers the dataset schema in the schema set at most once per identical copy.
Imports System.Xml

Partial Class NewDataSet
    Inherits DataSet

    Partial Class destinationDataTable

        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Creates the columns and adds them in order, which fixes their ItemArray positions:
        ''' destinationname is index 0 and destinations_Id is index 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columndestinationname = New DataColumn("destinationname", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndestinationname)
            ' MappingType.Hidden keeps this Int32 column out of the element and attribute content
            ' that WriteXml produces, while rows still hold its value in memory.
            Me.columndestinations_Id = New DataColumn("destinations_Id", GetType(System.Int32), Nothing, System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columndestinations_Id)
        End Sub

        ''' <summary>
        ''' NewRow returns a detached row built by the NewRowFromBuilder override below, so the cast
        ''' cannot fail; the row joins the table only when it is added to Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewdestinationRow() As destinationRow
            Return CType(Me.NewRow, destinationRow)
        End Function

        ''' <summary>
        ''' DataTable calls this factory for every row it creates, including rows loaded from XML,
        ''' which is what makes the typed casts elsewhere in the class valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New destinationRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row class this table uses, for example when it builds typed
        ''' row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(destinationRow)
        End Function

        ''' <summary>
        ''' The base call comes first so untyped RowChanged handlers run first; the typed event is
        ''' raised only when its backing delegate field is set, that is, when at least one handler
        ''' is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.destinationRowChangedEvent) Is Nothing) Then
                RaiseEvent destinationRowChanged(Me, New destinationRowChangeEvent(CType(e.Row, destinationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged, for the notification that fires before a change is
        ''' committed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.destinationRowChangingEvent) Is Nothing) Then
                RaiseEvent destinationRowChanging(Me, New destinationRowChangeEvent(CType(e.Row, destinationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted, with the same base-first ordering.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.destinationRowDeletedEvent) Is Nothing) Then
                RaiseEvent destinationRowDeleted(Me, New destinationRowChangeEvent(CType(e.Row, destinationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a deletion completes, again after the untyped event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.destinationRowDeletingEvent) Is Nothing) Then
                RaiseEvent destinationRowDeleting(Me, New destinationRowChangeEvent(CType(e.Row, destinationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no pending deletion is left for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovedestinationRow(ByVal row As destinationRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Used through XmlSchemaProvider. Builds a complex type made of a wildcard sequence and
        ''' two fixed attributes. It then adds the whole dataset's schema to xs, unless a
        ''' byte-identical copy is already registered under the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' The instance is created only to read its Namespace and its serializable schema.
            Dim ds As NewDataSet = New NewDataSet()
            ' First wildcard: zero to unbounded elements from the XML Schema namespace, validated
            ' laxly, so that an inline schema may come before the data.
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one diffgram element, since MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1.
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a consumer of the schema tell
            ' which dataset namespace and table class the type belongs to.
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "destinationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the schema for the whole dataset, not just this table, so every table's
            ' provider registers the same document.
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when the set already holds schemas for this
            ' namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try
                    Dim schema As Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Schema.XmlSchema)
                        ' Clears the reused buffer before each candidate is written, so bytes from
                        ' the previous schema do not linger.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per pass, and the loop stops at the
                            ' end of s1 or right after reading a differing byte. For example, with
                            ' 3-byte streams that differ at index 1, the loop stops with s1 at
                            ' position 2, so there is no return and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' A match returns without adding, so the set does not receive a second
                            ' copy of the same schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block runs on every exit, including the early Return inside the
                    ' loop, so both buffers are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class hotelsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Set by InitClass on normal construction and by InitVars after Clone or deserialization;
        ''' it stays Nothing until one of them runs.
        ''' </summary>
        Private columnhotels_Id As DataColumn

        Private columnsettings_Id As DataColumn

        ''' <summary>
        ''' Sets the table name before InitClass, and runs InitClass between BeginInit and EndInit
        ''' so that column and constraint setup is completed as a single initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "hotels"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns or rows.
        ''' CaseSensitive, Locale (compared by culture name) and Namespace are set only when the
        ''' source differs from its own DataSet, so otherwise the values are inherited from
        ''' whichever dataset this table joins. table.DataSet must not be Nothing, or the
        ''' comparisons throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores columns from the serialized data, but the private column
        ''' fields are not restored, so InitVars looks them up by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property hotels_IdColumn() As DataColumn
            Get
                Return Me.columnhotels_Id
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property settings_IdColumn() As DataColumn
            Get
                Return Me.columnsettings_Id
            End Get
        End Property

        ''' <summary>
        ''' Simply the row count; Browsable(False) hides it from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An out-of-range index throws from the Rows collection; the cast is valid because
        ''' NewRowFromBuilder creates every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As hotelsRow
            Get
                Return CType(Me.Rows(index), hotelsRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the OnRow* overrides further
        ''' down.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event hotelsRowChanging As hotelsRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event hotelsRowChanged As hotelsRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event hotelsRowDeleting As hotelsRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event hotelsRowDeleted As hotelsRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewhotelsRow on this table. Rows.Add enforces the unique primary
        ''' key on hotels_Id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddhotelsRow(ByVal row As hotelsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Index 0 (hotels_Id) is left as Nothing so that, when ItemArray is assigned, the
        ''' auto-increment value is kept. With the default seed 0 and step 1, the first three rows
        ''' get 0, 1 and 2. Index 1 takes the value at column index 23 of the given settingsRow. A
        ''' Nothing parent leaves settings_Id null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddhotelsRow(ByVal parentsettingsRowBysettings_hotels As settingsRow) As hotelsRow
            Dim rowhotelsRow As hotelsRow = CType(Me.NewRow, hotelsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentsettingsRowBysettings_hotels) Is Nothing) Then
                columnValuesArray(1) = parentsettingsRowBysettings_hotels(23)
            End If
            rowhotelsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowhotelsRow)
            Return rowhotelsRow
        End Function

        ''' <summary>
        ''' Enumerates the underlying Rows, so a For Each loop sees every row in collection order,
        ''' each castable to hotelsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base Clone creates the instance through CreateInstance, and InitVars then points the
        ''' fields at the clone's own columns rather than at this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            Dim cln As hotelsDataTable = CType(MyBase.Clone, hotelsDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Overridden so that base operations creating a new table instance produce a
        ''' hotelsDataTable rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New hotelsDataTable()
        End Function

        ''' <summary>
        ''' Looks the columns up by name; a name missing from the table leaves the matching field
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnhotels_Id = MyBase.Columns("hotels_Id")
            Me.columnsettings_Id = MyBase.Columns("settings_Id")
        End Sub

        ''' <summary>
        ''' Both columns are hidden Int32 values. Their order fixes ItemArray positions: hotels_Id
        ''' is index 0 and settings_Id is index 1, which the AddhotelsRow overload relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnhotels_Id = New DataColumn("hotels_Id", GetType(System.Int32), Nothing, System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnhotels_Id)
            Me.columnsettings_Id = New DataColumn("settings_Id", GetType(System.Int32), Nothing, System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnsettings_Id)
            ' The third argument, True, makes this unique constraint the table's primary key, so a
            ' duplicate hotels_Id makes adding a row throw a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnhotels_Id}, true))
            ' With AutoIncrement on and nulls disallowed, a new row always gets an id without the
            ' caller supplying one.
            Me.columnhotels_Id.AutoIncrement = true
            Me.columnhotels_Id.AllowDBNull = false
            Me.columnhotels_Id.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it must be added through AddhotelsRow or Rows.Add to
        ''' become part of the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewhotelsRow() As hotelsRow
            Return CType(Me.NewRow, hotelsRow)
        End Function

        ''' <summary>
        ''' Every row, including rows read from XML, is created here as a hotelsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New hotelsRow(builder)
        End Function

        ''' <summary>
        ''' Supplies the row class when the base class needs the row type, for example when it
        ''' builds typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(hotelsRow)
        End Function

        ''' <summary>
        ''' Runs the base handler first, then raises the typed event only if a handler is attached,
        ''' since the backing delegate field is Nothing otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.hotelsRowChangedEvent) Is Nothing) Then
                RaiseEvent hotelsRowChanged(Me, New hotelsRowChangeEvent(CType(e.Row, hotelsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a change is committed; a handler that throws here stops the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.hotelsRowChangingEvent) Is Nothing) Then
                RaiseEvent hotelsRowChanging(Me, New hotelsRowChangeEvent(CType(e.Row, hotelsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion with the row cast to hotelsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.hotelsRowDeletedEvent) Is Nothing) Then
                RaiseEvent hotelsRowDeleted(Me, New hotelsRowChangeEvent(CType(e.Row, hotelsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a deletion completes, after the untyped event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.hotelsRowDeletingEvent) Is Nothing) Then
                RaiseEvent hotelsRowDeleting(Me, New hotelsRowChangeEvent(CType(e.Row, hotelsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row entirely instead of marking it Deleted, so no deletion stays pending for
        ''' a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovehotelsRow(ByVal row As hotelsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Works exactly like the destination table's provider; only the fixed tableTypeName
        ''' differs, and both register the same dataset schema under the same duplicate check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            Dim ds As NewDataSet = New NewDataSet()
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "hotelsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try
                    Dim schema As Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class hotelDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Filled by this table's column setup or by a name lookup after cloning or
        ''' deserialization.
        ''' </summary>
        Private columnhotelname As DataColumn

        Private columnhotels_Id As DataColumn

        ''' <summary>
        ''' Names the table "hotel" before building its columns inside the BeginInit and EndInit
        ''' bracket.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "hotel"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from the source. Case sensitivity, locale and namespace
        ''' are overridden only where they differ from the source's DataSet, which must not be
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the serialized columns, and InitVars then rebinds the
        ''' private column fields by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns whatever the field holds, which is Nothing until the column has been bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property hotelnameColumn() As DataColumn
            Get
                Return Me.columnhotelname
            End Get
        End Property

    End Class

End Class
