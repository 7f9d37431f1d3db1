' Defines two strongly typed DataTables nested in NewDataSet: a hotel table with a string
' hotelname and a hidden integer hotels_Id, and an invoicegroups table with an auto-increment key
' invoicegroups_Id and a hidden integer settings_Id. Rows enter through typed Add methods that
' fill ItemArray in column order and copy a value from a given parent row. InitClass creates the
' columns and caches them in fields. InitVars re-reads those fields by column name after cloning
' or deserialization, so both methods must use the same names. For the hotel table, the
' row-creation hooks make rows hotelRow instances, which lets the OnRow overrides cast e.Row and
' re-raise typed events; GetTypedTableSchema supplies its XML schema.
Option Explicit On
Option Strict Off

Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class hotelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The OnRow overrides below raise the four typed hotel events, each after the base handler
        ''' has run, passing the row cast to hotelRow and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event hotelRowChanging As hotelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event hotelRowChanged As hotelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event hotelRowDeleting As hotelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event hotelRowDeleted As hotelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hotels_IdColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column cached by InitClass or InitVars instead of looking it up by
                ' name on every call.
                Return Me.columnhotels_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that are still in the collection until
                ' AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As hotelRow
            Get
                ' An index outside 0 to Count - 1 throws from the DataRowCollection indexer.
                Return CType(Me.Rows(index),hotelRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddhotelRow(ByVal row As hotelRow)
            ' Rows.Add rejects a row that already belongs to a table and enforces the table's
            ' constraints.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddhotelRow(ByVal hotelname As String, ByVal parenthotelsRowByhotels_hotel As hotelsRow) As hotelRow
            ' NewRow routes through NewRowFromBuilder, so this cast to hotelRow holds.
            Dim rowhotelRow As hotelRow = CType(Me.NewRow,hotelRow)
            ' Slots follow the column order set in InitClass: index 0 is hotelname and index 1 is
            ' hotels_Id.
            Dim columnValuesArray() As Object = New Object() {hotelname, Nothing}
            If (Not (parenthotelsRowByhotels_hotel) Is Nothing) Then
                ' Copies the parent's first column into hotels_Id. A parent whose column 0 holds 7
                ' gives this row hotels_Id 7; with no parent, the slot stays Nothing and the
                ' column keeps its default.
                columnValuesArray(1) = parenthotelsRowByhotels_hotel(0)
            End If
            ' Values are assigned before Add, so constraint checks and change events see the
            ' complete row.
            rowhotelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowhotelRow)
            Return rowhotelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields untyped DataRow objects, so callers using For Each must cast
            ' to hotelRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so the cast to hotelDataTable
            ' succeeds.
            Dim cln As hotelDataTable = CType(MyBase.Clone,hotelDataTable)
            ' Rebinds the cached column fields to the clone's own columns, so the typed column
            ' properties on the clone refer to its columns and not to this table's.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and similar base operations call this to get a typed instance rather than a
            ' plain DataTable.
            Return New hotelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by name; a name that differs from the one used in InitClass leaves the
            ' field Nothing.
            Me.columnhotelname = MyBase.Columns("hotelname")
            Me.columnhotels_Id = MyBase.Columns("hotels_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the ordinals that AddhotelRow's ItemArray
            ' depends on. hotelname is written as an XML element and hotels_Id as hidden.
            Me.columnhotelname = New Global.System.Data.DataColumn("hotelname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhotelname)
            Me.columnhotels_Id = New Global.System.Data.DataColumn("hotels_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnhotels_Id)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewhotelRow() As hotelRow
            ' The returned row is detached until it is passed to AddhotelRow.
            Return CType(Me.NewRow,hotelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every new row, which is what makes rows hotelRow instances.
            Return New hotelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class this table uses.
            Return GetType(hotelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' hotelRowChangedEvent is the backing field Visual Basic generates for the event. The
            ' check skips building the event args when no handler is attached. The base call comes
            ' first, so plain RowChanged subscribers are notified before typed ones.
            If (Not (Me.hotelRowChangedEvent) Is Nothing) Then
                RaiseEvent hotelRowChanged(Me, New hotelRowChangeEvent(CType(e.Row,hotelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.hotelRowChangingEvent) Is Nothing) Then
                ' Runs before the change is committed, so an exception thrown by a handler here
                ' aborts the change.
                RaiseEvent hotelRowChanging(Me, New hotelRowChangeEvent(CType(e.Row,hotelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.hotelRowDeletedEvent) Is Nothing) Then
                ' By this point the row is in the Deleted state, so handlers can no longer read
                ' its current values.
                RaiseEvent hotelRowDeleted(Me, New hotelRowChangeEvent(CType(e.Row,hotelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.hotelRowDeletingEvent) Is Nothing) Then
                ' Raised while the row can still be read, before it is marked Deleted.
                RaiseEvent hotelRowDeleting(Me, New hotelRowChangeEvent(CType(e.Row,hotelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovehotelRow(ByVal row As hotelRow)
            ' Unlike calling Delete on the row, Remove detaches the row outright and leaves no
            ' pending deletion in the table.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table to XmlSerializer as a type whose content is the schema plus
            ' diffgram data, tagged with attributes naming the dataset namespace and the table
            ' type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As NewDataSet = New NewDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema elements
            ' appear, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard is required once. Its MaxOccurs keeps the XmlSchemaAny default
            ' of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute value lets a reader check which dataset namespace the table
            ' belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "hotelDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Ensures the set xs holds the dataset's schema. A schema with the same target
            ' namespace counts as already present only if its serialized bytes match exactly.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once, and each candidate in xs is compared
                    ' with these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so each candidate is written into an empty stream. Leftover
                        ' bytes from an earlier candidate would make the lengths differ.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first, so unequal schemas are rejected without
                        ' reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step while their bytes agree. With two
                            ' 5-byte streams that differ at the third byte, the loop stops with
                            ' s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full pass to the end of s1 means every byte matched. In that
                            ' case the schema is already in xs and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are closed on every
                    ' path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the target namespace is absent or when no candidate matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class invoicegroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached by InitClass and refreshed by InitVars; read through invoicegroups_IdColumn.
        ''' </summary>
        Private columninvoicegroups_Id As Global.System.Data.DataColumn
        
        Private columnsettings_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass, so the table applies the columns and
            ' constraint as one initialization.
            Me.TableName = "invoicegroups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ' its DataSet. Otherwise the new table keeps its own defaults.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data. InitVars then only
            ' binds the fields by name; InitClass would try to add columns whose names already
            ' exist.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property invoicegroups_IdColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column set by InitClass or InitVars.
                Return Me.columninvoicegroups_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property settings_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsettings_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Deleted rows that are still in Rows are counted too.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As invoicegroupsRow
            Get
                ' An index out of range throws from the DataRowCollection indexer.
                Return CType(Me.Rows(index),invoicegroupsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are declared for subscribers to the invoicegroups table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoicegroupsRowChanging As invoicegroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoicegroupsRowChanged As invoicegroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoicegroupsRowDeleting As invoicegroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoicegroupsRowDeleted As invoicegroupsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddinvoicegroupsRow(ByVal row As invoicegroupsRow)
            ' Adding enforces Constraint1, so a row whose invoicegroups_Id duplicates an existing
            ' one is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddinvoicegroupsRow(ByVal parentsettingsRowBysettings_invoicegroups As settingsRow) As invoicegroupsRow
            Dim rowinvoicegroupsRow As invoicegroupsRow = CType(Me.NewRow,invoicegroupsRow)
            ' Slot 0 is invoicegroups_Id. A Nothing entry leaves the value NewRow assigned, so the
            ' auto-increment value is kept.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentsettingsRowBysettings_invoicegroups) Is Nothing) Then
                ' Copies the parent row's value at column index 23 into settings_Id. With no
                ' parent, settings_Id keeps its default.
                columnValuesArray(1) = parentsettingsRowBysettings_invoicegroups(23)
            End If
            rowinvoicegroupsRow.ItemArray = columnValuesArray
            ' The row is added after its values are set, so the unique-key check runs on the final
            ' values.
            Me.Rows.Add(rowinvoicegroupsRow)
            Return rowinvoicegroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields untyped DataRow objects.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone constructs the copy through CreateInstance, so this cast to the typed
            ' table holds.
            Dim cln As invoicegroupsDataTable = CType(MyBase.Clone,invoicegroupsDataTable)
            ' Without this call, the clone's typed column properties would not refer to the
            ' clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base copy operations call this to create the typed table.
            Return New invoicegroupsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The names must match those used in InitClass, or the field becomes Nothing.
            Me.columninvoicegroups_Id = MyBase.Columns("invoicegroups_Id")
            Me.columnsettings_Id = MyBase.Columns("settings_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Both integer columns use the Hidden mapping. invoicegroups_Id is added first, so it
            ' has ordinal 0, as AddinvoicegroupsRow expects.
            Me.columninvoicegroups_Id = New Global.System.Data.DataColumn("invoicegroups_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columninvoicegroups_Id)
            Me.columnsettings_Id = New Global.System.Data.DataColumn("settings_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnsettings_Id)
            ' Passing True makes Constraint1 the table's primary key on invoicegroups_Id.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvoicegroups_Id}, true))
            ' Each new row gets a generated invoicegroups_Id. Nulls are refused and the column is
            ' marked unique, which matches the primary-key constraint.
            Me.columninvoicegroups_Id.AutoIncrement = true
            Me.columninvoicegroups_Id.AllowDBNull = false
            Me.columninvoicegroups_Id.Unique = true
        End Sub
        
    End Class
    
End Class
