'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMark"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsMark
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the set's only table. InitClass assigns it at construction, and InitVars
    ''' reassigns it after a clone, an XML load or a table removal. It is Nothing whenever no table
    ''' named "tblMark" is in Tables.
    ''' </summary>
    Private tblMarkTable As tblMarkDataTable
    
    ''' <summary>
    ''' Backing value for SchemaSerializationMode. It starts as IncludeSchema, so the base
    ''' serializer writes the schema with the data unless a caller changes it. Clone copies it
    ''' explicitly because the base clone cannot see this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to carry attributes that hide the collection from designer
            ' serialization. It returns the base collection unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Order matters here. BeginInit puts the set in init mode before InitClass adds the table.
        ' The change handlers are attached only after InitClass, so adding that first table sends
        ' no notification to this set.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both Tables and Relations. It reacts only to removals, rebinding
        ' tblMarkTable so the typed property does not keep returning a table that has left the
        ' set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMark() As tblMarkDataTable
        Get
            ' Returns the cached field rather than looking the table up by name. The result is
            ' current only while InitVars has run after every change that replaced or removed the
            ' table.
            Return Me.tblMarkTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The value is only stored here. The base DataSet applies it when serializing, while
            ' ReadXmlSerializable chooses its path from the incoming reader, not from this field.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadowed like Tables, only to keep the collection out of designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Repeats the constructor's setup inside BeginInit and EndInit so the base DataSet gets
        ' the typed table and columns back. Unlike the constructor, it does not attach the
        ' schema-change handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone makes the copy through this same type and copies the schema, so the cast
        ' holds. The copy's typed fields still point nowhere useful until InitVars binds them to
        ' the copy's own table and columns.
        Dim cln As dsMark = CType(MyBase.Clone,dsMark)
        cln.InitVars
        ' This mode lives in a private field of this class, so the base clone does not carry it
        ' over and it must be copied here.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops designer serialization of Tables and Relations, since InitClass
        ' rebuilds them whenever an instance is made.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode reads the incoming content to decide whether it carries
        ' its own schema. Only in that case is the data loaded into a plain DataSet first and then
        ' mapped onto a fresh typed table.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties tables, relations and data. The typed table added next is then the
            ' only one named "tblMark"; without the reset, that add would clash with the table
            ' InitClass created.
            Me.Reset
            ' An untyped DataSet accepts the incoming schema as written, before any of it touches
            ' the typed table.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblMark")) Is Nothing) Then
                ' The copy constructor takes only table-level settings from the loaded table, not
                ' its columns or rows. The columns arrive at the Merge below through
                ' MissingSchemaAction.Add.
                Me.Tables.Add(New tblMarkDataTable(ds.Tables("tblMark")))
            End If
            ' Set-level settings are copied from the loaded set so this set matches the XML it
            ' just read. EnforceConstraints is among them, so the incoming value decides whether
            ' constraints are checked after the load.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, incoming values overwrite existing ones.
            ' MissingSchemaAction.Add creates any column or table found only in ds. InitVars must
            ' follow, or the typed column fields stay Nothing and every row accessor fails.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the table built by the constructor already defines the
            ' columns, so the XML is read straight into this set.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the schema into memory and parses it back to get an XmlSchema object. Resetting
        ' Position to 0 is required; otherwise the reader starts at the end of the stream and
        ' finds nothing.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This default overload refreshes both the set's table field and that table's own column
        ' fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name each time. A missing table gives Nothing, while a table
        ' of that name that is not a tblMarkDataTable makes the cast throw.
        Me.tblMarkTable = CType(MyBase.Tables("tblMark"),tblMarkDataTable)
        ' When initTable is False, only the set-level field is refreshed, and the table's cached
        ' column fields are left as they were.
        If (initTable = true) Then
            If (Not (Me.tblMarkTable) Is Nothing) Then
                Me.tblMarkTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' GetTypedDataSetSchema and GetTypedTableSchema read this name and namespace from a fresh
        ' instance when they build their schema types.
        Me.DataSetName = "dsMark"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMark.xsd"
        ' With EnforceConstraints True, the MarkID unique key and the non-null and length rules of
        ' tblMarkDataTable are checked as rows are added and edited.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's own constructor builds its columns and constraints before the table joins
        ' the set.
        Me.tblMarkTable = New tblMarkDataTable()
        MyBase.Tables.Add(Me.tblMarkTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMark() As Boolean
        ' Returning False keeps designer serialization from writing out the tblMark property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are acted on. InitVars then re-reads the table by name and sets the field
        ' to Nothing if no "tblMark" remains. Adds and refreshes are ignored, so a table added
        ' later under that name is picked up only when InitVars runs by another path.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text, so both always match
        ' what InitClass builds.
        Dim ds As dsMark = New dsMark()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The returned type is a sequence holding one xs:any in the set's namespace. The actual
        ' element definitions come from the schema added to xs below.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Guards against adding the same schema twice. If xs already holds schemas for this target
        ' namespace, each one is compared byte for byte with this set's schema.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is filled once with this set's schema. s2 is cleared with SetLength(0) and
                ' refilled for each existing schema, so leftover bytes from an earlier candidate
                ' cannot skew the comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot match, so bytes are compared only when
                    ' the lengths are equal. For example, lengths 1200 and 1200 go on to the byte
                    ' check, while 1200 and 1180 skip straight to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop has no body because ReadByte advances both streams in step. It
                        ' stops at the first differing byte or when s1 is exhausted.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Position equal to Length means every byte matched, so an identical
                        ' schema is already in xs and the type is returned without adding another.
                        ' A mismatch at byte 300 leaves Position at 301, and the next schema is
                        ' tried.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both streams on every exit, including the early Return from
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has nothing under this namespace or none of its schemas matched byte for
        ' byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblMarkRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMarkRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblMarkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMarkRow)
        
        ''' <summary>
        ''' Each column field is set in InitClass when the column is built and refreshed by InitVars
        ''' after a clone or load. The typed properties of tblMarkRow read and write their cells
        ''' through these fields.
        ''' </summary>
        Private _MarkIDColumn As Global.System.Data.DataColumn
        
        Private _CourseIDColumn As Global.System.Data.DataColumn
        
        Private _StudentIDColumn As Global.System.Data.DataColumn
        
        Private _CourseNameColumn As Global.System.Data.DataColumn
        
        Private _StudentNameColumn As Global.System.Data.DataColumn
        
        Private _MarkColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so it is in place before the columns and
            ' constraints are created between BeginInit and EndInit.
            Me.TableName = "tblMark"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Used by ReadXmlSerializable to wrap a loaded table. It copies settings only; no
            ' InitClass runs, so the new table has no columns until the Merge adds them. The
            ' source table must belong to a DataSet, since its settings are compared against
            ' table.DataSet.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the table differs from
            ' its own set. Otherwise they are left for the table to take from the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._MarkIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CourseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._CourseIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StudentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._StudentIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CourseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._CourseNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StudentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._StudentNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me._MarkColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Returns the live number of entries in Rows, which includes rows marked Deleted
                ' that have not been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMarkRow
            Get
                ' An out-of-range index throws from the Rows collection. The cast always holds,
                ' because NewRowFromBuilder creates only tblMarkRow objects.
                Return CType(Me.Rows(index),tblMarkRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMarkRowChanging As tblMarkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMarkRowChanged As tblMarkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMarkRowDeleting As tblMarkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMarkRowDeleted As tblMarkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblMarkRow(ByVal row As tblMarkRow)
            ' The row must have been created by this table, for example by NewtblMarkRow. The Rows
            ' collection rejects a row that already belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblMarkRow(ByVal CourseID As Integer, ByVal StudentID As Integer, ByVal CourseName As String, ByVal StudentName As String, ByVal Mark As String) As tblMarkRow
            Dim rowtblMarkRow As tblMarkRow = CType(Me.NewRow,tblMarkRow)
            ' Values are placed in column order from InitClass. Nothing in the first slot lets
            ' MarkID auto-increment, so the first row added gets -1 and the next gets -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, CourseID, StudentID, CourseName, StudentName, Mark}
            rowtblMarkRow.ItemArray = columnValuesArray
            ' Nothing passed for a name or mark, or a string over 50 characters, breaks the column
            ' rules from InitClass. It fails either when the values are set or at this Add, and
            ' the row is then not in the table.
            Me.Rows.Add(rowtblMarkRow)
            Return rowtblMarkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMarkID(ByVal MarkID As Integer) As tblMarkRow
            ' Rows.Find searches the primary key set in InitClass. It returns Nothing when no row
            ' has that MarkID.
            Return CType(Me.Rows.Find(New Object() {MarkID}),tblMarkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone makes the copy through CreateInstance, so the cast holds. InitVars
            ' then binds the column fields to the copy's own columns.
            Dim cln As tblMarkDataTable = CType(MyBase.Clone,tblMarkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class uses this when copying the table, so it must return this typed class
            ' or the casts in Clone would fail.
            Return New tblMarkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are rebound by name. A missing column leaves its field Nothing, and the
            ' matching tblMarkRow property then fails on use.
            Me._MarkIDColumn = MyBase.Columns("MarkID")
            Me._CourseIDColumn = MyBase.Columns("CourseID")
            Me._StudentIDColumn = MyBase.Columns("StudentID")
            Me._CourseNameColumn = MyBase.Columns("CourseName")
            Me._StudentNameColumn = MyBase.Columns("StudentName")
            Me._MarkColumn = MyBase.Columns("Mark")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added sets the ItemArray order that AddtblMarkRow
            ' relies on.
            Me._MarkIDColumn = New Global.System.Data.DataColumn("MarkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._MarkIDColumn)
            Me._CourseIDColumn = New Global.System.Data.DataColumn("CourseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._CourseIDColumn)
            Me._StudentIDColumn = New Global.System.Data.DataColumn("StudentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._StudentIDColumn)
            Me._CourseNameColumn = New Global.System.Data.DataColumn("CourseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._CourseNameColumn)
            Me._StudentNameColumn = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._StudentNameColumn)
            Me._MarkColumn = New Global.System.Data.DataColumn("Mark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._MarkColumn)
            ' The final True makes this constraint the table's primary key, which Rows.Find in
            ' FindByMarkID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._MarkIDColumn}, true))
            Me._MarkIDColumn.AutoIncrement = true
            ' With seed -1 and step -1, locally added rows get keys -1, -2, -3 and so on. These
            ' can never equal a positive MarkID loaded into the table.
            Me._MarkIDColumn.AutoIncrementSeed = -1
            Me._MarkIDColumn.AutoIncrementStep = -1
            Me._MarkIDColumn.AllowDBNull = false
            ' Once a row is in the table, MarkID cannot be changed, so the MarkID setter on an
            ' attached row throws.
            Me._MarkIDColumn.ReadOnly = true
            Me._MarkIDColumn.Unique = true
            ' None of the other columns accepts null. A detached row that leaves one of them unset
            ' is rejected when it is added.
            Me._CourseIDColumn.AllowDBNull = false
            Me._StudentIDColumn.AllowDBNull = false
            Me._CourseNameColumn.AllowDBNull = false
            ' Each string column is limited to 50 characters.
            Me._CourseNameColumn.MaxLength = 50
            Me._StudentNameColumn.AllowDBNull = false
            Me._StudentNameColumn.MaxLength = 50
            Me._MarkColumn.AllowDBNull = false
            Me._MarkColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblMarkRow() As tblMarkRow
            ' The new row is detached and joins the table only through AddtblMarkRow or Rows.Add.
            ' Until its values are set, its non-key cells hold DBNull.
            Return CType(Me.NewRow,tblMarkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this, so every row this table creates is a tblMarkRow. That is what
            ' lets Item, FindByMarkID and the event overrides cast without checking.
            Return New tblMarkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMarkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so plain DataTable listeners see the change before typed
            ' subscribers do. The typed event is raised only when it has handlers, which avoids
            ' building an args object for nobody.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMarkRowChangedEvent) Is Nothing) Then
                RaiseEvent tblMarkRowChanged(Me, New tblMarkRowChangeEvent(CType(e.Row,tblMarkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern before a change is committed. An exception thrown by a RowChanging
            ' handler reaches the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMarkRowChangingEvent) Is Nothing) Then
                RaiseEvent tblMarkRowChanging(Me, New tblMarkRowChangeEvent(CType(e.Row,tblMarkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked deleted. Its current values can no longer be read
            ' through the typed properties at that point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMarkRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMarkRowDeleted(Me, New tblMarkRowChangeEvent(CType(e.Row,tblMarkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete is applied, with the same base-first order as the other
            ' overrides.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMarkRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMarkRowDeleting(Me, New tblMarkRowChangeEvent(CType(e.Row,tblMarkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblMarkRow(ByVal row As tblMarkRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so the table keeps no pending delete for it afterwards.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table's XML content as any number of XML Schema elements, followed by
            ' one diffgram element. The type carries fixed attributes naming the set's namespace
            ' and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMark = New dsMark()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum, so the schema part may repeat any
            ' number of times or, with MinOccurs 0, be absent.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing checks these elements only where a matching declaration is available.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value comes from a fresh dsMark, so it always matches what
            ' InitClass assigns.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblMarkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Uses the same byte-for-byte duplicate check as GetTypedDataSetSchema, so the set
            ' schema is added to xs at most once per identical copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until the first mismatch or the end of
                            ' s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Every byte matched, so the schema is already present and only the
                            ' type is returned.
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
            ' Reached when nothing identical was found under this namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMarkRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table captured once at construction. Every property reads its column through this
        ''' table's fields, so they depend on that table's InitVars having bound them.
        ''' </summary>
        Private tableTblMark As tblMarkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Table is set and the cast
            ' holds for rows made through NewRowFromBuilder.
            Me.tableTblMark = CType(Me.Table,tblMarkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarkID() As Integer
            Get
                ' The value is cast straight to Integer. A fresh row whose value has not been set
                ' holds DBNull, and reading it throws.
                Return CType(Me(Me.tableTblMark.MarkIDColumn),Integer)
            End Get
            Set
                ' Assigning succeeds on a detached row but throws once the row is in the table,
                ' because MarkID is ReadOnly.
                Me(Me.tableTblMark.MarkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseID() As Integer
            Get
                ' Like MarkID, this throws on DBNull. That can only be seen before the row is
                ' added, since the column refuses null once the row is in the table.
                Return CType(Me(Me.tableTblMark.CourseIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTblMark.CourseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StudentID() As Integer
            Get
                Return CType(Me(Me.tableTblMark.StudentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTblMark.StudentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseName() As String
            Get
                ' Casting DBNull to String throws rather than returning Nothing, so read this only
                ' after a value has been set.
                Return CType(Me(Me.tableTblMark.CourseNameColumn),String)
            End Get
            Set
                ' A value over 50 characters breaks the column's MaxLength and is rejected.
                Me(Me.tableTblMark.CourseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StudentName() As String
            Get
                Return CType(Me(Me.tableTblMark.StudentNameColumn),String)
            End Get
            Set
                Me(Me.tableTblMark.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mark() As String
            Get
                Return CType(Me(Me.tableTblMark.MarkColumn),String)
            End Get
            Set
                ' The mark is kept as text of up to 50 characters, not as a number. Nothing here
                ' checks its format.
                Me(Me.tableTblMark.MarkColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class tblMarkRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are set once in the constructor and exposed read-only, so handlers
        ''' all see the same values.
        ''' </summary>
        Private eventRow As tblMarkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblMarkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row reference is stored as given, so handlers work on the live row in the table,
            ' not on a snapshot.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tblMarkRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
End Class
