' Holds kayak journal entries in memory as a typed ADO.NET DataSet with one table, "Kayak
' Journal", whose thirty-seven columns are built in Kayak_JournalDataTable.InitClass and read or
' written through typed properties on Kayak_JournalRow. The outer class owns that table and keeps
' a cached reference to it in tableKayak_Journal, and the table in turn caches one field per
' column. Both caches are refreshed by InitVars after cloning, deserialization or XML loading,
' because those paths build columns without running InitClass. Row events raised by ADO.NET are
' rewrapped as typed events carrying Kayak_JournalRowChangeEvent. The two Get...Schema methods
' feed XML serialization, adding the set's schema to a schema set only when a byte-identical one
' is not already registered.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Kayak_Journal_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class Kayak_Journal_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed "Kayak Journal" table. InitClass sets it on normal
    ''' construction, and InitVars re-reads it from the Tables collection, so it is Nothing whenever
    ''' no table of that name is present in this set.
    ''' </summary>
    Private tableKayak_Journal As Kayak_JournalDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. The value lives only in
    ''' this field, not in the base DataSet, which is why Clone has to copy it across by hand.
    ''' IncludeSchema means serialized output carries the schema together with the data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build so ADO.NET defers its initialization work
        ' until InitClass has added the table with all of its columns and its key constraint.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections: a table or relation removal reruns InitVars, so the
        ' cached table field is re-read rather than left pointing at a table that has left this
        ' set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to build the schema itself; the branches
        ' below supply it, either from binary data already restored by the base or from the
        ' embedded XML schema string.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored tables and rows, so only the cached table
        ' reference needs rebinding; InitVars(False) refreshes that field and leaves the table's
        ' own column fields untouched.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string stored under the "XmlSchema" key; both branches below
        ' parse it, one into a scratch set and one straight into this instance.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema branch: the schema is parsed into a scratch untyped DataSet, and its table
        ' and settings are transferred into this typed instance piece by piece.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Parsing into a throwaway untyped set first lets the typed table be created from the
            ' parsed table's settings instead of letting the schema create a plain DataTable under
            ' the name this class expects.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is looked up by its exact name with the space; if the schema has no table
            ' of that name, nothing typed is added here and InitVars later leaves the cached field
            ' Nothing.
            If (Not (ds.Tables("Kayak Journal")) Is Nothing) Then
                ' The typed table's Friend constructor copies only table-level settings such as
                ' name, prefix and capacity; its columns arrive through the Merge further down.
                MyBase.Tables.Add(New Kayak_JournalDataTable(ds.Tables("Kayak Journal")))
            End If
            ' These six settings are copied from the parsed schema so this instance carries the
            ' serialized name, prefix, namespace, locale, case rule and constraint setting rather
            ' than defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in the columns and any other schema items
            ' the typed table lacks; without it the typed table would stay without columns. The
            ' False argument turns off preserveChanges.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the Merge: it looks columns up by name, and before the Merge
            ' they do not exist, so every column field would be left Nothing.
            Me.InitVars
        Else
            ' When the mode is not IncludeSchema, the schema string is read straight into this
            ' instance with no scratch set in between.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema exists, because GetSerializationData fills
        ' the tables that are already in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made during deserialization do
        ' not reach SchemaChanged; it only acts on removals anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kayak_Journal() As Kayak_JournalDataTable
        Get
            ' Can return Nothing when InitVars found no table named "Kayak Journal", for example
            ' after that table was removed from Tables.
            Return Me.tableKayak_Journal
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so reads and writes go to the local _schemaSerializationMode field instead of the
    ''' base setting; Clone copies this value explicitly onto each copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to mark it Hidden for designer serialization; it returns the
    ''' very same collection, so code using it behaves exactly as with the base property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows the base Relations only to mark it Hidden for designer serialization; the collection
    ''' returned is the base one, and this set defines no relations of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Called by the base DataSet when it needs the derived schema built; it repeats the
        ' constructor's BeginInit, InitClass, EndInit sequence but attaches no SchemaChanged
        ' handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces a new instance of this type holding copies of the schema, but
        ' this class's cached fields are not part of that copy, so InitVars rebinds the table and
        ' its columns on the clone.
        Dim cln As Kayak_Journal_DataSet = CType(MyBase.Clone,Kayak_Journal_DataSet)
        cln.InitVars
        ' The mode lives in a private field the base copy knows nothing about, so it is
        ' transferred by hand; without this line the clone would keep its own default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops designers from persisting Tables; every constructor path rebuilds
        ' the table itself through InitClass or deserialization.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False stops designers from persisting Relations, matching
        ' ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Used when the set is read back through XmlSerializer; the incoming XML decides whether
        ' it carries an inline schema, and each branch ends with InitVars.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table built by InitClass, so the table created from the incoming XML
            ' can be added under the same name without a duplicate-name error; the removal also
            ' fires SchemaChanged, which clears the cached field.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole XML, schema and data together, is read into a scratch untyped set and then
            ' transferred by the same steps the deserializing constructor uses.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Kayak Journal")) Is Nothing) Then
                ' As in the deserializing constructor, the typed wrapper copies only table-level
                ' settings; columns and rows follow with the Merge below.
                MyBase.Tables.Add(New Kayak_JournalDataTable(ds.Tables("Kayak Journal")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here the Merge copies the rows as well as the missing columns, because the scratch
            ' set was filled with the data too, not only the schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the XML is read into the existing typed schema built by
            ' InitClass; InitVars then re-reads the cached fields, as every loading path does.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Round-trips the current schema through a MemoryStream: WriteXmlSchema writes it as XML,
        ' and XmlSchema.Read parses that text back into an object model.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the stream position sits at the end, and reading
        ' from there would find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless overload rebinds both the cached table field and the table's column
        ' fields, which is what Clone, ReadXmlSerializable and SchemaChanged need.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is fetched by its exact name; CType yields Nothing when no table of that name
        ' exists, which the check below guards against before touching its columns.
        Me.tableKayak_Journal = CType(MyBase.Tables("Kayak Journal"),Kayak_JournalDataTable)
        ' initTable False is passed only by the binary branch of the deserializing constructor,
        ' where the table reference alone needs refreshing.
        If (initTable = true) Then
            If (Not (Me.tableKayak_Journal) Is Nothing) Then
                Me.tableKayak_Journal.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the set's identity and defaults, then creates and adds the single table. The
        ' DataSetName and Namespace set here are what the schema methods embed in the XML types
        ' they return.
        Me.DataSetName = "Kayak_Journal_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Kayak_Journal_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before Tables.Add, so the cached reference and the collection
        ' agree from the start and no SchemaChanged handler is needed for additions.
        Me.tableKayak_Journal = New Kayak_JournalDataTable()
        MyBase.Tables.Add(Me.tableKayak_Journal)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKayak_Journal() As Boolean
        ' Returning False keeps designer serialization from writing the Kayak_Journal property;
        ' the designer finds this method through its ShouldSerialize name, not through a direct
        ' call.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: a removed table would leave tableKayak_Journal pointing at a table
        ' outside this set, so InitVars re-reads it and yields Nothing if the table is gone.
        ' Additions are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Named by the XmlSchemaProvider attribute on the class, so XmlSerializer calls it to
        ' learn this set's XML type. A fresh instance is built only to read its namespace and
        ' produce its schema.
        Dim ds As Kayak_Journal_DataSet = New Kayak_Journal_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding one xs:any restricted to the set's namespace, so
        ' the content itself is described by the full schema added to xs below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema is produced by the same write-then-parse round trip used for XML
        ' serialization, so what is compared and added matches what is written.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this namespace, each is compared byte for byte with this
        ' set's schema before anything is added, so an identical schema is registered only once.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this set's schema bytes for the whole loop; s2 is reused for each candidate
            ' schema already in the set.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Every schema registered under the same target namespace is serialized into s2
                ' and compared with s1 in turn.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so each candidate is written from scratch rather
                    ' than appended after the previous one, which would make every length test
                    ' fail.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first test; only equal-length streams are rewound
                    ' and compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Walks both streams together and stops at the end of s1 or at the first
                        ' byte pair that differs. Example: two 3-byte streams that match end with
                        ' s1.Position = 3 = s1.Length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, and the method returns the
                        ' type early without calling xs.Add.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both streams whether a match returned early or the loop ran
                ' out of candidates.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no registered schema matched; the set's schema
        ' is added so the xs:any above can be resolved against it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events on Kayak_JournalDataTable; the argument carries the
    ''' row already cast to Kayak_JournalRow and the DataRowAction taken.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Kayak_JournalRowChangeEventHandler(ByVal sender As Object, ByVal e As Kayak_JournalRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Kayak_JournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kayak_JournalRow)
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table. InitClass creates and assigns
        ''' them, and InitVars re-reads them by name, leaving a field Nothing when its column is
        ''' missing.
        ''' </summary>
        Private columnRecNumber As Global.System.Data.DataColumn
        
        Private columnMainText As Global.System.Data.DataColumn
        
        Private columnWeather As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date is the only column typed as Date; the row exposes it through the property _Date.
        ''' </summary>
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnSeaConditions As Global.System.Data.DataColumn
        
        Private columnOthersPresent As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Image1 to Image4 are String columns, unlike the binary TempImageHolder columns further
        ''' down.
        ''' </summary>
        Private columnImage1 As Global.System.Data.DataColumn
        
        Private columnImage2 As Global.System.Data.DataColumn
        
        Private columnImage3 As Global.System.Data.DataColumn
        
        Private columnImage4 As Global.System.Data.DataColumn
        
        Private columnVideo As Global.System.Data.DataColumn
        
        Private columnEquipmentUsed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' StartTime and FinishTime are typed as String, so they hold whatever text is stored; no
        ''' time parsing happens in this class.
        ''' </summary>
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnFinishTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Distance is also a String column, so no numeric checks or arithmetic happen at this
        ''' level.
        ''' </summary>
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnEquipment As Global.System.Data.DataColumn
        
        Private columnImage1Label As Global.System.Data.DataColumn
        
        Private columnImage2Label As Global.System.Data.DataColumn
        
        Private columnImage3Label As Global.System.Data.DataColumn
        
        Private columnImage4Label As Global.System.Data.DataColumn
        
        Private columnVideoLabel1 As Global.System.Data.DataColumn
        
        Private columnVideoLabel2 As Global.System.Data.DataColumn
        
        Private columnVideo2 As Global.System.Data.DataColumn
        
        Private columnWindDirection As Global.System.Data.DataColumn
        
        Private columnWindForce As Global.System.Data.DataColumn
        
        Private columnUserDefined1 As Global.System.Data.DataColumn
        
        Private columnUserDefined2 As Global.System.Data.DataColumn
        
        Private columnUserDefined3 As Global.System.Data.DataColumn
        
        Private columnUserDefined4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MapClipping is one of the five byte-array columns; the others are TempImageHolder1 to
        ''' TempImageHolder4.
        ''' </summary>
        Private columnMapClipping As Global.System.Data.DataColumn
        
        Private columnSpare1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TempImageHolder1 to TempImageHolder4 are byte-array columns, each paired by name with
        ''' the string columns Image1 to Image4.
        ''' </summary>
        Private columnTempImageHolder1 As Global.System.Data.DataColumn
        
        Private columnTempImageHolder2 As Global.System.Data.DataColumn
        
        Private columnTempImageHolder3 As Global.System.Data.DataColumn
        
        Private columnTempImageHolder4 As Global.System.Data.DataColumn
        
        Private columnSpare2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table is named "Kayak Journal" before its columns are built; the DataSet's
            ' InitVars, its deserializing constructor and ReadXmlSerializable all find it by this
            ' exact name.
            Me.TableName = "Kayak Journal"
            Me.BeginInit
            ' InitClass runs between BeginInit and EndInit, so the key constraint and column
            ' settings are applied as one initialization.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value; otherwise this table keeps inheriting them from the set it
            ' joins. table.DataSet is dereferenced, so the source must belong to a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString, for example "en-GB" against "fr-FR",
            ' rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the source's DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialized data; InitVars then binds the
            ' column fields by name, since InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Position 0. Integer primary key column, auto-incremented downward from -1, never DBNull,
        ''' and searched by FindByRecNumber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Position 1, the first String column; it matches the first parameter of the long
        ''' AddKayak_JournalRow overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MainTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainText
            End Get
        End Property
        
        ''' <summary>
        ''' Position 2, a String column with no length limit; its row getter throws
        ''' StrongTypingException when the value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeather
            End Get
        End Property
        
        ''' <summary>
        ''' Position 3, the only Date-typed column, and the only column with extended properties set
        ''' in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        ''' <summary>
        ''' Position 4, a String column; the row property Title reads and writes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        ''' <summary>
        ''' Position 5, a String column; SeaConditions is its name in the XML the set reads and
        ''' writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeaConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeaConditions
            End Get
        End Property
        
        ''' <summary>
        ''' Position 6, a String column; IsOthersPresentNull on the row tests it for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OthersPresentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthersPresent
            End Get
        End Property
        
        ''' <summary>
        ''' Position 7, a String column and the first of the four Image columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage1
            End Get
        End Property
        
        ''' <summary>
        ''' Position 8, a String column and the second of the four Image columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage2
            End Get
        End Property
        
        ''' <summary>
        ''' Position 9, a String column and the third of the four Image columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage3
            End Get
        End Property
        
        ''' <summary>
        ''' Position 10, a String column and the last of the four Image columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage4
            End Get
        End Property
        
        ''' <summary>
        ''' Position 11, a String column; Video2 sits much later at position 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VideoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideo
            End Get
        End Property
        
        ''' <summary>
        ''' Position 12, a String column, separate from the Equipment column at position 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipmentUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentUsed
            End Get
        End Property
        
        ''' <summary>
        ''' Position 13, a String column; start times are kept as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        ''' <summary>
        ''' Position 14, a String column; finish times are kept as text, so nothing here compares
        ''' them with StartTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinishTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinishTime
            End Get
        End Property
        
        ''' <summary>
        ''' Position 15, a String column; distances are kept as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        ''' <summary>
        ''' Position 16, a String column, distinct from EquipmentUsed at position 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipment
            End Get
        End Property
        
        ''' <summary>
        ''' Position 17, a String column and the first of the four Image label columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image1LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage1Label
            End Get
        End Property
        
        ''' <summary>
        ''' Position 18, a String column and the second of the four Image label columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image2LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage2Label
            End Get
        End Property
        
        ''' <summary>
        ''' Position 19, a String column and the third of the four Image label columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image3LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage3Label
            End Get
        End Property
        
        ''' <summary>
        ''' Position 20, a String column and the last of the four Image label columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Image4LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage4Label
            End Get
        End Property
        
        ''' <summary>
        ''' Position 21, a String column, first of the two video label columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VideoLabel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideoLabel1
            End Get
        End Property
        
        ''' <summary>
        ''' Position 22, a String column, second of the two video label columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VideoLabel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideoLabel2
            End Get
        End Property
        
        ''' <summary>
        ''' Position 23, a String column, placed after the label columns rather than next to Video.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Video2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideo2
            End Get
        End Property
        
        ''' <summary>
        ''' Position 24, a String column; directions are kept as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WindDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindDirection
            End Get
        End Property
        
        ''' <summary>
        ''' Position 25, a String column; the force value is kept as text, not as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WindForceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindForce
            End Get
        End Property
        
        ''' <summary>
        ''' Position 26, a String column and the first of the four UserDefined columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDefined1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefined1
            End Get
        End Property
        
        ''' <summary>
        ''' Position 27, a String column and the second of the four UserDefined columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDefined2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefined2
            End Get
        End Property
        
        ''' <summary>
        ''' Position 28, a String column and the third of the four UserDefined columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDefined3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefined3
            End Get
        End Property
        
        ''' <summary>
        ''' Position 29, a String column and the last of the four UserDefined columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDefined4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefined4
            End Get
        End Property
        
        ''' <summary>
        ''' Position 30, the first byte-array column; it gets no MaxLength in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MapClippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapClipping
            End Get
        End Property
        
        ''' <summary>
        ''' Position 31, a String column sitting between the binary columns MapClipping and
        ''' TempImageHolder1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare1
            End Get
        End Property
        
        ''' <summary>
        ''' Position 32, a byte-array column and the first of the four TempImageHolder columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TempImageHolder1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImageHolder1
            End Get
        End Property
        
        ''' <summary>
        ''' Position 33, a byte-array column and the second of the four TempImageHolder columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TempImageHolder2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImageHolder2
            End Get
        End Property
        
        ''' <summary>
        ''' Position 34, a byte-array column and the third of the four TempImageHolder columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TempImageHolder3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImageHolder3
            End Get
        End Property
        
        ''' <summary>
        ''' Position 35, a byte-array column and the last of the four TempImageHolder columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TempImageHolder4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImageHolder4
            End Get
        End Property
        
        ''' <summary>
        ''' Position 36, the last column and a String; it matches the final slot of the array in
        ''' AddKayak_JournalRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so rows marked Deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kayak_JournalRow
            Get
                ' Zero-based index into Rows, cast to the typed row; an index outside 0 to Count -
                ' 1 makes Rows raise IndexOutOfRangeException before the cast runs.
                Return CType(Me.Rows(index),Kayak_JournalRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, before a change is committed
        ''' to the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Kayak_JournalRowChanging As Kayak_JournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base RowChanged event, once a change has been
        ''' applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Kayak_JournalRowChanged As Kayak_JournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base RowDeleting event, before the row is marked
        ''' deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Kayak_JournalRowDeleting As Kayak_JournalRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base RowDeleted event, once the row is marked
        ''' deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Kayak_JournalRowDeleted As Kayak_JournalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddKayak_JournalRow(ByVal row As Kayak_JournalRow)
            ' Adds a row usually obtained from NewKayak_JournalRow; Rows.Add rejects a row that
            ' already belongs to a table, and enforces the RecNumber key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddKayak_JournalRow( _
                    ByVal MainText As String,  _
                    ByVal Weather As String,  _
                    ByVal _Date As Date,  _
                    ByVal Title As String,  _
                    ByVal SeaConditions As String,  _
                    ByVal OthersPresent As String,  _
                    ByVal Image1 As String,  _
                    ByVal Image2 As String,  _
                    ByVal Image3 As String,  _
                    ByVal Image4 As String,  _
                    ByVal Video As String,  _
                    ByVal EquipmentUsed As String,  _
                    ByVal StartTime As String,  _
                    ByVal FinishTime As String,  _
                    ByVal Distance As String,  _
                    ByVal Equipment As String,  _
                    ByVal Image1Label As String,  _
                    ByVal Image2Label As String,  _
                    ByVal Image3Label As String,  _
                    ByVal Image4Label As String,  _
                    ByVal VideoLabel1 As String,  _
                    ByVal VideoLabel2 As String,  _
                    ByVal Video2 As String,  _
                    ByVal WindDirection As String,  _
                    ByVal WindForce As String,  _
                    ByVal UserDefined1 As String,  _
                    ByVal UserDefined2 As String,  _
                    ByVal UserDefined3 As String,  _
                    ByVal UserDefined4 As String,  _
                    ByVal MapClipping() As Byte,  _
                    ByVal Spare1 As String,  _
                    ByVal TempImageHolder1() As Byte,  _
                    ByVal TempImageHolder2() As Byte,  _
                    ByVal TempImageHolder3() As Byte,  _
                    ByVal TempImageHolder4() As Byte,  _
                    ByVal Spare2 As String) As Kayak_JournalRow
            ' Builds and adds a row in one call. Parameters follow the InitClass column order
            ' without RecNumber, so a call supplies thirty-six values.
            Dim rowKayak_JournalRow As Kayak_JournalRow = CType(Me.NewRow,Kayak_JournalRow)
            ' Thirty-seven slots in InitClass column order. Slot 0 is Nothing so RecNumber keeps
            ' its auto-increment value, e.g. -1 for the first row of a new table and -2 for the
            ' next. Adding or reordering a column requires changing this array and the parameter
            ' list together.
            Dim columnValuesArray() As Object = New Object() {Nothing, MainText, Weather, _Date, Title, SeaConditions, OthersPresent, Image1, Image2, Image3, Image4, Video, EquipmentUsed, StartTime, FinishTime, Distance, Equipment, Image1Label, Image2Label, Image3Label, Image4Label, VideoLabel1, VideoLabel2, Video2, WindDirection, WindForce, UserDefined1, UserDefined2, UserDefined3, UserDefined4, MapClipping, Spare1, TempImageHolder1, TempImageHolder2, TempImageHolder3, TempImageHolder4, Spare2}
            ' ItemArray assigns the values column by column with type conversion; a value that
            ' cannot be converted to its column's type throws here, before the row joins the
            ' table.
            rowKayak_JournalRow.ItemArray = columnValuesArray
            ' Rows.Add enforces Constraint1, so a RecNumber that duplicates an existing row fails
            ' at this point.
            Me.Rows.Add(rowKayak_JournalRow)
            Return rowKayak_JournalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRecNumber(ByVal RecNumber As Integer) As Kayak_JournalRow
            ' Rows.Find searches on the primary key that Constraint1 sets and returns Nothing when
            ' no row has that RecNumber. Example: after two rows are added to a new table,
            ' FindByRecNumber(-2) returns the second.
            Return CType(Me.Rows.Find(New Object() {RecNumber}),Kayak_JournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy's columns itself, so InitVars re-reads every column
            ' field on the copy; without it the copy's typed accessors would use stale or missing
            ' fields.
            Dim cln As Kayak_JournalDataTable = CType(MyBase.Clone,Kayak_JournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base a new empty instance of this exact type whenever it needs one, so
            ' copies such as Clone come back as Kayak_JournalDataTable.
            Return New Kayak_JournalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup uses the exact column name; renaming a column in InitClass without the
            ' same change here leaves that field Nothing, and every row accessor using it fails.
            Me.columnRecNumber = MyBase.Columns("RecNumber")
            Me.columnMainText = MyBase.Columns("MainText")
            Me.columnWeather = MyBase.Columns("Weather")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnSeaConditions = MyBase.Columns("SeaConditions")
            Me.columnOthersPresent = MyBase.Columns("OthersPresent")
            Me.columnImage1 = MyBase.Columns("Image1")
            Me.columnImage2 = MyBase.Columns("Image2")
            Me.columnImage3 = MyBase.Columns("Image3")
            Me.columnImage4 = MyBase.Columns("Image4")
            Me.columnVideo = MyBase.Columns("Video")
            Me.columnEquipmentUsed = MyBase.Columns("EquipmentUsed")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnFinishTime = MyBase.Columns("FinishTime")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnEquipment = MyBase.Columns("Equipment")
            Me.columnImage1Label = MyBase.Columns("Image1Label")
            Me.columnImage2Label = MyBase.Columns("Image2Label")
            Me.columnImage3Label = MyBase.Columns("Image3Label")
            Me.columnImage4Label = MyBase.Columns("Image4Label")
            Me.columnVideoLabel1 = MyBase.Columns("VideoLabel1")
            Me.columnVideoLabel2 = MyBase.Columns("VideoLabel2")
            Me.columnVideo2 = MyBase.Columns("Video2")
            Me.columnWindDirection = MyBase.Columns("WindDirection")
            Me.columnWindForce = MyBase.Columns("WindForce")
            Me.columnUserDefined1 = MyBase.Columns("UserDefined1")
            Me.columnUserDefined2 = MyBase.Columns("UserDefined2")
            Me.columnUserDefined3 = MyBase.Columns("UserDefined3")
            Me.columnUserDefined4 = MyBase.Columns("UserDefined4")
            Me.columnMapClipping = MyBase.Columns("MapClipping")
            Me.columnSpare1 = MyBase.Columns("Spare1")
            Me.columnTempImageHolder1 = MyBase.Columns("TempImageHolder1")
            Me.columnTempImageHolder2 = MyBase.Columns("TempImageHolder2")
            Me.columnTempImageHolder3 = MyBase.Columns("TempImageHolder3")
            Me.columnTempImageHolder4 = MyBase.Columns("TempImageHolder4")
            Me.columnSpare2 = MyBase.Columns("Spare2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their positions and the slot order of
            ' the array in AddKayak_JournalRow. MappingType.Element writes each column as a child
            ' element in XML.
            Me.columnRecNumber = New Global.System.Data.DataColumn("RecNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNumber)
            Me.columnMainText = New Global.System.Data.DataColumn("MainText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainText)
            Me.columnWeather = New Global.System.Data.DataColumn("Weather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeather)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' Extended properties are stored on the column and written out with the schema; these
            ' three record the names used for this column's members, including DateColumn and the
            ' field columnDate.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnSeaConditions = New Global.System.Data.DataColumn("SeaConditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeaConditions)
            Me.columnOthersPresent = New Global.System.Data.DataColumn("OthersPresent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersPresent)
            Me.columnImage1 = New Global.System.Data.DataColumn("Image1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage1)
            Me.columnImage2 = New Global.System.Data.DataColumn("Image2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage2)
            Me.columnImage3 = New Global.System.Data.DataColumn("Image3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage3)
            Me.columnImage4 = New Global.System.Data.DataColumn("Image4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage4)
            Me.columnVideo = New Global.System.Data.DataColumn("Video", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVideo)
            Me.columnEquipmentUsed = New Global.System.Data.DataColumn("EquipmentUsed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentUsed)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnFinishTime = New Global.System.Data.DataColumn("FinishTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinishTime)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnEquipment = New Global.System.Data.DataColumn("Equipment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipment)
            Me.columnImage1Label = New Global.System.Data.DataColumn("Image1Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage1Label)
            Me.columnImage2Label = New Global.System.Data.DataColumn("Image2Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage2Label)
            Me.columnImage3Label = New Global.System.Data.DataColumn("Image3Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage3Label)
            Me.columnImage4Label = New Global.System.Data.DataColumn("Image4Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage4Label)
            Me.columnVideoLabel1 = New Global.System.Data.DataColumn("VideoLabel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVideoLabel1)
            Me.columnVideoLabel2 = New Global.System.Data.DataColumn("VideoLabel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVideoLabel2)
            Me.columnVideo2 = New Global.System.Data.DataColumn("Video2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVideo2)
            Me.columnWindDirection = New Global.System.Data.DataColumn("WindDirection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindDirection)
            Me.columnWindForce = New Global.System.Data.DataColumn("WindForce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindForce)
            Me.columnUserDefined1 = New Global.System.Data.DataColumn("UserDefined1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefined1)
            Me.columnUserDefined2 = New Global.System.Data.DataColumn("UserDefined2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefined2)
            Me.columnUserDefined3 = New Global.System.Data.DataColumn("UserDefined3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefined3)
            Me.columnUserDefined4 = New Global.System.Data.DataColumn("UserDefined4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefined4)
            ' MapClipping and the four TempImageHolder columns hold raw byte arrays, which the
            ' DataSet writes as base64 text in XML.
            Me.columnMapClipping = New Global.System.Data.DataColumn("MapClipping", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapClipping)
            Me.columnSpare1 = New Global.System.Data.DataColumn("Spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare1)
            Me.columnTempImageHolder1 = New Global.System.Data.DataColumn("TempImageHolder1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImageHolder1)
            Me.columnTempImageHolder2 = New Global.System.Data.DataColumn("TempImageHolder2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImageHolder2)
            Me.columnTempImageHolder3 = New Global.System.Data.DataColumn("TempImageHolder3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImageHolder3)
            Me.columnTempImageHolder4 = New Global.System.Data.DataColumn("TempImageHolder4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImageHolder4)
            Me.columnSpare2 = New Global.System.Data.DataColumn("Spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare2)
            ' The True argument makes Constraint1 the primary key on RecNumber, which Rows.Find in
            ' FindByRecNumber relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecNumber}, true))
            ' Generated keys start at -1 and step by -1: the first new row gets -1, the second -2,
            ' the third -3.
            Me.columnRecNumber.AutoIncrement = true
            Me.columnRecNumber.AutoIncrementSeed = -1
            Me.columnRecNumber.AutoIncrementStep = -1
            ' RecNumber may never be DBNull, which is why its row getter has no DBNull handling,
            ' unlike all other columns.
            Me.columnRecNumber.AllowDBNull = false
            ' ReadOnly and Unique complete the key setup: RecNumber is supplied by auto-increment
            ' and its uniqueness matches what Constraint1 enforces.
            Me.columnRecNumber.ReadOnly = true
            Me.columnRecNumber.Unique = true
            ' 2147483647 is Integer.MaxValue, so the string columns carry no practical length
            ' limit; the Date and byte-array columns get no MaxLength at all.
            Me.columnMainText.MaxLength = 2147483647
            Me.columnWeather.MaxLength = 2147483647
            Me.columnTitle.MaxLength = 2147483647
            Me.columnSeaConditions.MaxLength = 2147483647
            Me.columnOthersPresent.MaxLength = 2147483647
            Me.columnImage1.MaxLength = 2147483647
            Me.columnImage2.MaxLength = 2147483647
            Me.columnImage3.MaxLength = 2147483647
            Me.columnImage4.MaxLength = 2147483647
            Me.columnVideo.MaxLength = 2147483647
            Me.columnEquipmentUsed.MaxLength = 2147483647
            Me.columnStartTime.MaxLength = 2147483647
            Me.columnFinishTime.MaxLength = 2147483647
            Me.columnDistance.MaxLength = 2147483647
            Me.columnEquipment.MaxLength = 2147483647
            Me.columnImage1Label.MaxLength = 2147483647
            Me.columnImage2Label.MaxLength = 2147483647
            Me.columnImage3Label.MaxLength = 2147483647
            Me.columnImage4Label.MaxLength = 2147483647
            Me.columnVideoLabel1.MaxLength = 2147483647
            Me.columnVideoLabel2.MaxLength = 2147483647
            Me.columnVideo2.MaxLength = 2147483647
            Me.columnWindDirection.MaxLength = 2147483647
            Me.columnWindForce.MaxLength = 2147483647
            Me.columnUserDefined1.MaxLength = 2147483647
            Me.columnUserDefined2.MaxLength = 2147483647
            Me.columnUserDefined3.MaxLength = 2147483647
            Me.columnUserDefined4.MaxLength = 2147483647
            Me.columnSpare1.MaxLength = 2147483647
            Me.columnSpare2.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewKayak_JournalRow() As Kayak_JournalRow
            ' Returns a detached row with this table's columns, the nullable ones DBNull and
            ' RecNumber holding its auto-increment value; it joins the table only through
            ' AddKayak_JournalRow or Rows.Add.
            Return CType(Me.NewRow,Kayak_JournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row ADO.NET creates for this table goes through here, so every row is a
            ' Kayak_JournalRow; the casts in Item and in the event overrides depend on that.
            Return New Kayak_JournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base the row type, so the arrays of rows it creates for this table are
            ' typed as Kayak_JournalRow.
            Return GetType(Kayak_JournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so ordinary RowChanged subscribers are notified before the
            ' typed event fires.
            MyBase.OnRowChanged(e)
            ' The typed event gets a fresh argument object carrying the cast row and the action,
            ' for example Add when a row was inserted or Change after an edit.
            RaiseEvent Kayak_JournalRowChanged(Me, New Kayak_JournalRowChangeEvent(CType(e.Row,Kayak_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowChanging runs first; an exception from one of its subscribers stops the
            ' change before the typed event is raised.
            MyBase.OnRowChanging(e)
            RaiseEvent Kayak_JournalRowChanging(Me, New Kayak_JournalRowChangeEvent(CType(e.Row,Kayak_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowDeleted runs first; the row passed on is already marked deleted, so
            ' reading its current values fails.
            MyBase.OnRowDeleted(e)
            RaiseEvent Kayak_JournalRowDeleted(Me, New Kayak_JournalRowChangeEvent(CType(e.Row,Kayak_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowDeleting runs first; at this point the row still holds its values and
            ' has not yet been marked deleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent Kayak_JournalRowDeleting(Me, New Kayak_JournalRowChangeEvent(CType(e.Row,Kayak_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKayak_JournalRow(ByVal row As Kayak_JournalRow)
            ' Rows.Remove deletes the row and accepts that deletion at once, so no pending change
            ' is left for AcceptChanges or a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Named by the XmlSchemaProvider attribute on the table class; XmlSerializer calls it
            ' to describe a lone table, as opposed to the whole set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Kayak_Journal_DataSet = New Kayak_Journal_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First particle: any number of elements, including none, from the XML Schema
            ' namespace, matching an inline schema that may precede the data; Lax validates them
            ' only where a declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second particle: at least one element from the diffgram namespace, the format
            ' DataSet uses for data that carries row states.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the set's namespace and the table type name, tying the
            ' XML to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Kayak_JournalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The remainder repeats the DataSet's GetTypedDataSetSchema check: the set's schema is
            ' added to xs only when no byte-identical schema is already registered under its
            ' namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so lengths are compared
                        ' for that schema alone.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the end of s1 or at the first differing byte pair; reaching
                            ' the end counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' Registered only when no identical schema was found, so repeated calls against the
            ' same set add it once.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Kayak_JournalRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, through which every accessor reaches its column object without
        ''' looking it up by name.
        ''' </summary>
        Private tableKayak_Journal As Kayak_JournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is already set when
            ' the cast runs; rows are built only through the table's NewRowFromBuilder.
            MyBase.New(rb)
            Me.tableKayak_Journal = CType(Me.Table,Kayak_JournalDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer key. No DBNull handling is needed because the column disallows DBNull and always
        ''' receives an auto-increment value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecNumber() As Integer
            Get
                Return CType(Me(Me.tableKayak_Journal.RecNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableKayak_Journal.RecNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter: a DBNull value makes the String cast throw InvalidCastException, rethrown as
        ''' StrongTypingException. On a fresh row this throws until a value is set, so call
        ''' IsMainTextNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MainText() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.MainTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainText' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.MainTextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as MainText: reading before a value is stored throws
        ''' StrongTypingException; IsWeatherNull tests safely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.WeatherColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date-typed accessor. CType converts the stored value to Date, and DBNull throws
        ''' StrongTypingException; Is_DateNull tests for it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Title; DBNull on read throws StrongTypingException, while any string
        ''' assigned is stored without a length limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.TitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for SeaConditions; reading DBNull throws StrongTypingException wrapping
        ''' the original InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeaConditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.SeaConditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeaConditions' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.SeaConditionsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; the message text names the column and table, so the exception tells
        ''' which field was empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OthersPresent() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.OthersPresentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthersPresent' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.OthersPresentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the first Image column; unlike TempImageHolder1 it holds text, not
        ''' bytes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image1' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the second Image column, reading DBNull as an exception rather than
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image2' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the third Image column; test with IsImage3Null before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image3' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the fourth Image column; SetImage4Null clears it back to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image4() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image4' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the Video column at position 11; DBNull on read throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Video() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.VideoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.VideoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for EquipmentUsed; it and Equipment are separate columns with separate
        ''' storage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentUsed() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.EquipmentUsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentUsed' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.EquipmentUsedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; the start time is returned exactly as stored, with no parsing or
        ''' formatting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.StartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.StartTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; the finish time is returned as stored text, so ordering against
        ''' StartTime is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FinishTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.FinishTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinishTime' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.FinishTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; the distance is text, so a numeric use requires the caller to parse it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Distance() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.DistanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.DistanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Equipment at position 16; DBNull throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Equipment() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.EquipmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equipment' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.EquipmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the first Image label; IsImage1LabelNull guards the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image1Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image1LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image1Label' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image1LabelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the second Image label, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image2Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image2LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image2Label' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image2LabelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the third Image label, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image3Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image3LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image3Label' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image3LabelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the fourth Image label, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Image4Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Image4LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image4Label' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Image4LabelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the first video label; empty values read as an exception, not an
        ''' empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VideoLabel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.VideoLabel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VideoLabel1' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.VideoLabel1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the second video label; test with IsVideoLabel2Null first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VideoLabel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.VideoLabel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VideoLabel2' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.VideoLabel2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Video2 at position 23; DBNull on read throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Video2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Video2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video2' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Video2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; the direction is stored and returned as free text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WindDirection() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.WindDirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindDirection' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.WindDirectionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; the wind force is text, so no range is enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WindForce() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.WindForceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindForce' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.WindForceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for UserDefined1; this layer imposes no format on the content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDefined1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.UserDefined1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefined1' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.UserDefined1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for UserDefined2, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDefined2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.UserDefined2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefined2' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.UserDefined2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for UserDefined3, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDefined3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.UserDefined3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefined3' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.UserDefined3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for UserDefined4, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDefined4() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.UserDefined4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefined4' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.UserDefined4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array accessor; CType returns the stored array itself, and DBNull throws
        ''' StrongTypingException. IsMapClippingNull tests for that first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MapClipping() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.MapClippingColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MapClipping' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.MapClippingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Spare1; DBNull on read throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spare1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Spare1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spare1' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Spare1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array accessor for the first TempImageHolder column; the stored array is returned,
        ''' so changes made to it through this reference are not reported as a row edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TempImageHolder1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.TempImageHolder1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempImageHolder1' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.TempImageHolder1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array accessor for the second TempImageHolder column, with the same DBNull
        ''' exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TempImageHolder2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.TempImageHolder2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempImageHolder2' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.TempImageHolder2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array accessor for the third TempImageHolder column, with the same DBNull exception
        ''' rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TempImageHolder3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.TempImageHolder3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempImageHolder3' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.TempImageHolder3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array accessor for the fourth TempImageHolder column, with the same DBNull
        ''' exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TempImageHolder4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.TempImageHolder4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempImageHolder4' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.TempImageHolder4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for Spare2, the last column; DBNull on read throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spare2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayak_Journal.Spare2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spare2' in table 'Kayak Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayak_Journal.Spare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMainTextNull() As Boolean
            ' True when MainText holds DBNull, which is the state of every new row until a value
            ' is assigned; checking this avoids the getter's exception.
            Return Me.IsNull(Me.tableKayak_Journal.MainTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMainTextNull()
            ' Stores DBNull rather than an empty string, so IsMainTextNull turns True afterwards
            ' and the MainText getter throws.
            Me(Me.tableKayak_Journal.MainTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeatherNull() As Boolean
            ' True when Weather holds DBNull; use it before reading Weather.
            Return Me.IsNull(Me.tableKayak_Journal.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeatherNull()
            ' Resets Weather to DBNull through the row indexer, which raises the table's change
            ' events like any other edit.
            Me(Me.tableKayak_Journal.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_DateNull() As Boolean
            ' True when the Date column holds DBNull; reading _Date in that state throws.
            Return Me.IsNull(Me.tableKayak_Journal.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_DateNull()
            ' Puts DBNull into the Date column; a Date property cannot otherwise represent an
            ' empty value.
            Me(Me.tableKayak_Journal.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleNull() As Boolean
            ' True when Title holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleNull()
            ' Clears Title to DBNull, which differs from assigning an empty string.
            Me(Me.tableKayak_Journal.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeaConditionsNull() As Boolean
            ' True when SeaConditions holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.SeaConditionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeaConditionsNull()
            ' Clears SeaConditions to DBNull.
            Me(Me.tableKayak_Journal.SeaConditionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOthersPresentNull() As Boolean
            ' True when OthersPresent holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.OthersPresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOthersPresentNull()
            ' Clears OthersPresent to DBNull.
            Me(Me.tableKayak_Journal.OthersPresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage1Null() As Boolean
            ' True when Image1 holds DBNull; each of the four Image columns has its own test.
            Return Me.IsNull(Me.tableKayak_Journal.Image1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage1Null()
            ' Clears Image1 to DBNull without touching Image1Label or TempImageHolder1.
            Me(Me.tableKayak_Journal.Image1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage2Null() As Boolean
            ' True when Image2 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage2Null()
            ' Clears Image2 to DBNull.
            Me(Me.tableKayak_Journal.Image2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage3Null() As Boolean
            ' True when Image3 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage3Null()
            ' Clears Image3 to DBNull.
            Me(Me.tableKayak_Journal.Image3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage4Null() As Boolean
            ' True when Image4 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage4Null()
            ' Clears Image4 to DBNull.
            Me(Me.tableKayak_Journal.Image4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVideoNull() As Boolean
            ' True when Video holds DBNull; Video2 is tested separately.
            Return Me.IsNull(Me.tableKayak_Journal.VideoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVideoNull()
            ' Clears Video to DBNull, leaving Video2 and both video labels as they are.
            Me(Me.tableKayak_Journal.VideoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipmentUsedNull() As Boolean
            ' True when EquipmentUsed holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.EquipmentUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipmentUsedNull()
            ' Clears EquipmentUsed to DBNull; Equipment is unaffected.
            Me(Me.tableKayak_Journal.EquipmentUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartTimeNull() As Boolean
            ' True when StartTime holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartTimeNull()
            ' Clears StartTime to DBNull.
            Me(Me.tableKayak_Journal.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinishTimeNull() As Boolean
            ' True when FinishTime holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.FinishTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinishTimeNull()
            ' Clears FinishTime to DBNull.
            Me(Me.tableKayak_Journal.FinishTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDistanceNull() As Boolean
            ' True when Distance holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDistanceNull()
            ' Clears Distance to DBNull.
            Me(Me.tableKayak_Journal.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipmentNull() As Boolean
            ' True when Equipment holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.EquipmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipmentNull()
            ' Clears Equipment to DBNull.
            Me(Me.tableKayak_Journal.EquipmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage1LabelNull() As Boolean
            ' True when Image1Label holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image1LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage1LabelNull()
            ' Clears Image1Label to DBNull.
            Me(Me.tableKayak_Journal.Image1LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage2LabelNull() As Boolean
            ' True when Image2Label holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image2LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage2LabelNull()
            ' Clears Image2Label to DBNull.
            Me(Me.tableKayak_Journal.Image2LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage3LabelNull() As Boolean
            ' True when Image3Label holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image3LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage3LabelNull()
            ' Clears Image3Label to DBNull.
            Me(Me.tableKayak_Journal.Image3LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImage4LabelNull() As Boolean
            ' True when Image4Label holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Image4LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImage4LabelNull()
            ' Clears Image4Label to DBNull.
            Me(Me.tableKayak_Journal.Image4LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVideoLabel1Null() As Boolean
            ' True when VideoLabel1 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.VideoLabel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVideoLabel1Null()
            ' Clears VideoLabel1 to DBNull.
            Me(Me.tableKayak_Journal.VideoLabel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVideoLabel2Null() As Boolean
            ' True when VideoLabel2 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.VideoLabel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVideoLabel2Null()
            ' Clears VideoLabel2 to DBNull.
            Me(Me.tableKayak_Journal.VideoLabel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVideo2Null() As Boolean
            ' True when Video2 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Video2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVideo2Null()
            ' Clears Video2 to DBNull.
            Me(Me.tableKayak_Journal.Video2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWindDirectionNull() As Boolean
            ' True when WindDirection holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.WindDirectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWindDirectionNull()
            ' Clears WindDirection to DBNull.
            Me(Me.tableKayak_Journal.WindDirectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWindForceNull() As Boolean
            ' True when WindForce holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.WindForceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWindForceNull()
            ' Clears WindForce to DBNull.
            Me(Me.tableKayak_Journal.WindForceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserDefined1Null() As Boolean
            ' True when UserDefined1 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.UserDefined1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserDefined1Null()
            ' Clears UserDefined1 to DBNull.
            Me(Me.tableKayak_Journal.UserDefined1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserDefined2Null() As Boolean
            ' True when UserDefined2 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.UserDefined2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserDefined2Null()
            ' Clears UserDefined2 to DBNull.
            Me(Me.tableKayak_Journal.UserDefined2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserDefined3Null() As Boolean
            ' True when UserDefined3 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.UserDefined3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserDefined3Null()
            ' Clears UserDefined3 to DBNull.
            Me(Me.tableKayak_Journal.UserDefined3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserDefined4Null() As Boolean
            ' True when UserDefined4 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.UserDefined4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserDefined4Null()
            ' Clears UserDefined4 to DBNull.
            Me(Me.tableKayak_Journal.UserDefined4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMapClippingNull() As Boolean
            ' True when MapClipping holds DBNull; a stored zero-length array is not DBNull and
            ' reports False.
            Return Me.IsNull(Me.tableKayak_Journal.MapClippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMapClippingNull()
            ' Clears MapClipping to DBNull, dropping the stored byte array from the row.
            Me(Me.tableKayak_Journal.MapClippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpare1Null() As Boolean
            ' True when Spare1 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Spare1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpare1Null()
            ' Clears Spare1 to DBNull.
            Me(Me.tableKayak_Journal.Spare1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTempImageHolder1Null() As Boolean
            ' True when TempImageHolder1 holds DBNull; a zero-length array still counts as a
            ' value.
            Return Me.IsNull(Me.tableKayak_Journal.TempImageHolder1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTempImageHolder1Null()
            ' Clears TempImageHolder1 to DBNull.
            Me(Me.tableKayak_Journal.TempImageHolder1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTempImageHolder2Null() As Boolean
            ' True when TempImageHolder2 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.TempImageHolder2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTempImageHolder2Null()
            ' Clears TempImageHolder2 to DBNull.
            Me(Me.tableKayak_Journal.TempImageHolder2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTempImageHolder3Null() As Boolean
            ' True when TempImageHolder3 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.TempImageHolder3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTempImageHolder3Null()
            ' Clears TempImageHolder3 to DBNull.
            Me(Me.tableKayak_Journal.TempImageHolder3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTempImageHolder4Null() As Boolean
            ' True when TempImageHolder4 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.TempImageHolder4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTempImageHolder4Null()
            ' Clears TempImageHolder4 to DBNull.
            Me(Me.tableKayak_Journal.TempImageHolder4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpare2Null() As Boolean
            ' True when Spare2 holds DBNull.
            Return Me.IsNull(Me.tableKayak_Journal.Spare2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpare2Null()
            ' Clears Spare2, the last column, to DBNull.
            Me(Me.tableKayak_Journal.Spare2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Kayak_JournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the event concerns, already cast to the typed row by the table's event override that
        ''' built this object.
        ''' </summary>
        Private eventRow As Kayak_JournalRow
        
        ''' <summary>
        ''' What happened to the row, copied from the base event arguments; for example Add, Change
        ''' or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Kayak_JournalRow, ByVal action As Global.System.Data.DataRowAction)
            ' Both values are fixed at construction and only exposed through read-only properties,
            ' so a handler cannot alter what later handlers see.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Kayak_JournalRow
            Get
                ' The same row object the table holds, not a copy, so edits through it change the
                ' table's data.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The DataRowAction reported by ADO.NET for this notification, passed through
                ' unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
