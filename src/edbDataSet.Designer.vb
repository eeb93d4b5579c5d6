'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("edbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class edbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecalendar As calendarDataTable
    
    Private tablejobwebsites As jobwebsitesDataTable
    
    Private tableleads As leadsDataTable
    
    Private tablemisc As miscDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("calendar")) Is Nothing) Then
                MyBase.Tables.Add(New calendarDataTable(ds.Tables("calendar")))
            End If
            If (Not (ds.Tables("jobwebsites")) Is Nothing) Then
                MyBase.Tables.Add(New jobwebsitesDataTable(ds.Tables("jobwebsites")))
            End If
            If (Not (ds.Tables("leads")) Is Nothing) Then
                MyBase.Tables.Add(New leadsDataTable(ds.Tables("leads")))
            End If
            If (Not (ds.Tables("misc")) Is Nothing) Then
                MyBase.Tables.Add(New miscDataTable(ds.Tables("misc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property calendar() As calendarDataTable
        Get
            Return Me.tablecalendar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property jobwebsites() As jobwebsitesDataTable
        Get
            Return Me.tablejobwebsites
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property leads() As leadsDataTable
        Get
            Return Me.tableleads
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property misc() As miscDataTable
        Get
            Return Me.tablemisc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As edbDataSet = CType(MyBase.Clone,edbDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("calendar")) Is Nothing) Then
                MyBase.Tables.Add(New calendarDataTable(ds.Tables("calendar")))
            End If
            If (Not (ds.Tables("jobwebsites")) Is Nothing) Then
                MyBase.Tables.Add(New jobwebsitesDataTable(ds.Tables("jobwebsites")))
            End If
            If (Not (ds.Tables("leads")) Is Nothing) Then
                MyBase.Tables.Add(New leadsDataTable(ds.Tables("leads")))
            End If
            If (Not (ds.Tables("misc")) Is Nothing) Then
                MyBase.Tables.Add(New miscDataTable(ds.Tables("misc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecalendar = CType(MyBase.Tables("calendar"),calendarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecalendar) Is Nothing) Then
                Me.tablecalendar.InitVars
            End If
        End If
        Me.tablejobwebsites = CType(MyBase.Tables("jobwebsites"),jobwebsitesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejobwebsites) Is Nothing) Then
                Me.tablejobwebsites.InitVars
            End If
        End If
        Me.tableleads = CType(MyBase.Tables("leads"),leadsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableleads) Is Nothing) Then
                Me.tableleads.InitVars
            End If
        End If
        Me.tablemisc = CType(MyBase.Tables("misc"),miscDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemisc) Is Nothing) Then
                Me.tablemisc.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "edbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/edbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecalendar = New calendarDataTable()
        MyBase.Tables.Add(Me.tablecalendar)
        Me.tablejobwebsites = New jobwebsitesDataTable()
        MyBase.Tables.Add(Me.tablejobwebsites)
        Me.tableleads = New leadsDataTable()
        MyBase.Tables.Add(Me.tableleads)
        Me.tablemisc = New miscDataTable()
        MyBase.Tables.Add(Me.tablemisc)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecalendar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializejobwebsites() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeleads() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemisc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As edbDataSet = New edbDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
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
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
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
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub calendarRowChangeEventHandler(ByVal sender As Object, ByVal e As calendarRowChangeEvent)
    
    Public Delegate Sub jobwebsitesRowChangeEventHandler(ByVal sender As Object, ByVal e As jobwebsitesRowChangeEvent)
    
    Public Delegate Sub leadsRowChangeEventHandler(ByVal sender As Object, ByVal e As leadsRowChangeEvent)
    
    Public Delegate Sub miscRowChangeEventHandler(ByVal sender As Object, ByVal e As miscRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class calendarDataTable
        Inherits Global.System.Data.TypedTableBase(Of calendarRow)
        
        Private columncalid As Global.System.Data.DataColumn
        
        Private columncaltype As Global.System.Data.DataColumn
        
        Private columncaldatedue As Global.System.Data.DataColumn
        
        Private columncaldateremind As Global.System.Data.DataColumn
        
        Private columncalremind As Global.System.Data.DataColumn
        
        Private columncaltitle As Global.System.Data.DataColumn
        
        Private columncaldetails As Global.System.Data.DataColumn
        
        Private columncalleadlink As Global.System.Data.DataColumn
        
        Private columncalremindnum As Global.System.Data.DataColumn
        
        Private columncalremindtnumtype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "calendar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caltypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaltype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caldatedueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaldatedue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caldateremindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaldateremind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calremindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalremind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caltitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaltitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caldetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaldetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calleadlinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalleadlink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calremindnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalremindnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calremindtnumtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalremindtnumtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As calendarRow
            Get
                Return CType(Me.Rows(index),calendarRow)
            End Get
        End Property
        
        Public Event calendarRowChanging As calendarRowChangeEventHandler
        
        Public Event calendarRowChanged As calendarRowChangeEventHandler
        
        Public Event calendarRowDeleting As calendarRowChangeEventHandler
        
        Public Event calendarRowDeleted As calendarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcalendarRow(ByVal row As calendarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcalendarRow(ByVal caltype As Byte, ByVal caldatedue As Date, ByVal caldateremind As Date, ByVal calremind As Byte, ByVal caltitle As String, ByVal caldetails As String, ByVal calleadlink As Integer, ByVal calremindnum As Integer, ByVal calremindtnumtype As Byte) As calendarRow
            Dim rowcalendarRow As calendarRow = CType(Me.NewRow,calendarRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, caltype, caldatedue, caldateremind, calremind, caltitle, caldetails, calleadlink, calremindnum, calremindtnumtype}
            rowcalendarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcalendarRow)
            Return rowcalendarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycalid(ByVal calid As Integer) As calendarRow
            Return CType(Me.Rows.Find(New Object() {calid}),calendarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As calendarDataTable = CType(MyBase.Clone,calendarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New calendarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncalid = MyBase.Columns("calid")
            Me.columncaltype = MyBase.Columns("caltype")
            Me.columncaldatedue = MyBase.Columns("caldatedue")
            Me.columncaldateremind = MyBase.Columns("caldateremind")
            Me.columncalremind = MyBase.Columns("calremind")
            Me.columncaltitle = MyBase.Columns("caltitle")
            Me.columncaldetails = MyBase.Columns("caldetails")
            Me.columncalleadlink = MyBase.Columns("calleadlink")
            Me.columncalremindnum = MyBase.Columns("calremindnum")
            Me.columncalremindtnumtype = MyBase.Columns("calremindtnumtype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncalid = New Global.System.Data.DataColumn("calid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalid)
            Me.columncaltype = New Global.System.Data.DataColumn("caltype", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaltype)
            Me.columncaldatedue = New Global.System.Data.DataColumn("caldatedue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaldatedue)
            Me.columncaldateremind = New Global.System.Data.DataColumn("caldateremind", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaldateremind)
            Me.columncalremind = New Global.System.Data.DataColumn("calremind", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalremind)
            Me.columncaltitle = New Global.System.Data.DataColumn("caltitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaltitle)
            Me.columncaldetails = New Global.System.Data.DataColumn("caldetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaldetails)
            Me.columncalleadlink = New Global.System.Data.DataColumn("calleadlink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalleadlink)
            Me.columncalremindnum = New Global.System.Data.DataColumn("calremindnum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalremindnum)
            Me.columncalremindtnumtype = New Global.System.Data.DataColumn("calremindtnumtype", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalremindtnumtype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncalid}, true))
            Me.columncalid.AutoIncrement = true
            Me.columncalid.AutoIncrementSeed = -1
            Me.columncalid.AutoIncrementStep = -1
            Me.columncalid.AllowDBNull = false
            Me.columncalid.ReadOnly = true
            Me.columncalid.Unique = true
            Me.columncaltype.AllowDBNull = false
            Me.columncaldatedue.AllowDBNull = false
            Me.columncaldateremind.AllowDBNull = false
            Me.columncalremind.AllowDBNull = false
            Me.columncaltitle.AllowDBNull = false
            Me.columncaltitle.MaxLength = 100
            Me.columncaldetails.AllowDBNull = false
            Me.columncaldetails.MaxLength = 4000
            Me.columncalleadlink.AllowDBNull = false
            Me.columncalremindnum.AllowDBNull = false
            Me.columncalremindtnumtype.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcalendarRow() As calendarRow
            Return CType(Me.NewRow,calendarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New calendarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(calendarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.calendarRowChangedEvent) Is Nothing) Then
                RaiseEvent calendarRowChanged(Me, New calendarRowChangeEvent(CType(e.Row,calendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.calendarRowChangingEvent) Is Nothing) Then
                RaiseEvent calendarRowChanging(Me, New calendarRowChangeEvent(CType(e.Row,calendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.calendarRowDeletedEvent) Is Nothing) Then
                RaiseEvent calendarRowDeleted(Me, New calendarRowChangeEvent(CType(e.Row,calendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.calendarRowDeletingEvent) Is Nothing) Then
                RaiseEvent calendarRowDeleting(Me, New calendarRowChangeEvent(CType(e.Row,calendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecalendarRow(ByVal row As calendarRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As edbDataSet = New edbDataSet()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "calendarDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class jobwebsitesDataTable
        Inherits Global.System.Data.TypedTableBase(Of jobwebsitesRow)
        
        Private columnsiteid As Global.System.Data.DataColumn
        
        Private columnsitename As Global.System.Data.DataColumn
        
        Private columnsiteurl As Global.System.Data.DataColumn
        
        Private columnsitedefault As Global.System.Data.DataColumn
        
        Private columnsiteenabled As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "jobwebsites"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property siteidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsiteid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sitenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsitename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property siteurlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsiteurl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sitedefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsitedefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property siteenabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsiteenabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As jobwebsitesRow
            Get
                Return CType(Me.Rows(index),jobwebsitesRow)
            End Get
        End Property
        
        Public Event jobwebsitesRowChanging As jobwebsitesRowChangeEventHandler
        
        Public Event jobwebsitesRowChanged As jobwebsitesRowChangeEventHandler
        
        Public Event jobwebsitesRowDeleting As jobwebsitesRowChangeEventHandler
        
        Public Event jobwebsitesRowDeleted As jobwebsitesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddjobwebsitesRow(ByVal row As jobwebsitesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddjobwebsitesRow(ByVal sitename As String, ByVal siteurl As String, ByVal sitedefault As Byte, ByVal siteenabled As Byte) As jobwebsitesRow
            Dim rowjobwebsitesRow As jobwebsitesRow = CType(Me.NewRow,jobwebsitesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, sitename, siteurl, sitedefault, siteenabled}
            rowjobwebsitesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowjobwebsitesRow)
            Return rowjobwebsitesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBysiteid(ByVal siteid As Integer) As jobwebsitesRow
            Return CType(Me.Rows.Find(New Object() {siteid}),jobwebsitesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As jobwebsitesDataTable = CType(MyBase.Clone,jobwebsitesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New jobwebsitesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsiteid = MyBase.Columns("siteid")
            Me.columnsitename = MyBase.Columns("sitename")
            Me.columnsiteurl = MyBase.Columns("siteurl")
            Me.columnsitedefault = MyBase.Columns("sitedefault")
            Me.columnsiteenabled = MyBase.Columns("siteenabled")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsiteid = New Global.System.Data.DataColumn("siteid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiteid)
            Me.columnsitename = New Global.System.Data.DataColumn("sitename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsitename)
            Me.columnsiteurl = New Global.System.Data.DataColumn("siteurl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiteurl)
            Me.columnsitedefault = New Global.System.Data.DataColumn("sitedefault", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsitedefault)
            Me.columnsiteenabled = New Global.System.Data.DataColumn("siteenabled", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiteenabled)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsiteid}, true))
            Me.columnsiteid.AutoIncrement = true
            Me.columnsiteid.AutoIncrementSeed = -1
            Me.columnsiteid.AutoIncrementStep = -1
            Me.columnsiteid.AllowDBNull = false
            Me.columnsiteid.ReadOnly = true
            Me.columnsiteid.Unique = true
            Me.columnsitename.AllowDBNull = false
            Me.columnsitename.MaxLength = 100
            Me.columnsiteurl.AllowDBNull = false
            Me.columnsiteurl.MaxLength = 100
            Me.columnsitedefault.AllowDBNull = false
            Me.columnsiteenabled.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewjobwebsitesRow() As jobwebsitesRow
            Return CType(Me.NewRow,jobwebsitesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New jobwebsitesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(jobwebsitesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.jobwebsitesRowChangedEvent) Is Nothing) Then
                RaiseEvent jobwebsitesRowChanged(Me, New jobwebsitesRowChangeEvent(CType(e.Row,jobwebsitesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.jobwebsitesRowChangingEvent) Is Nothing) Then
                RaiseEvent jobwebsitesRowChanging(Me, New jobwebsitesRowChangeEvent(CType(e.Row,jobwebsitesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.jobwebsitesRowDeletedEvent) Is Nothing) Then
                RaiseEvent jobwebsitesRowDeleted(Me, New jobwebsitesRowChangeEvent(CType(e.Row,jobwebsitesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.jobwebsitesRowDeletingEvent) Is Nothing) Then
                RaiseEvent jobwebsitesRowDeleting(Me, New jobwebsitesRowChangeEvent(CType(e.Row,jobwebsitesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovejobwebsitesRow(ByVal row As jobwebsitesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As edbDataSet = New edbDataSet()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "jobwebsitesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class leadsDataTable
        Inherits Global.System.Data.TypedTableBase(Of leadsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columntitle As Global.System.Data.DataColumn
        
        Private columndesc As Global.System.Data.DataColumn
        
        Private columnjobwebsite As Global.System.Data.DataColumn
        
        Private columnorgname As Global.System.Data.DataColumn
        
        Private columnorgaddress1 As Global.System.Data.DataColumn
        
        Private columnorgaddress2 As Global.System.Data.DataColumn
        
        Private columnorgcity As Global.System.Data.DataColumn
        
        Private columnorgstate As Global.System.Data.DataColumn
        
        Private columnorgzip As Global.System.Data.DataColumn
        
        Private columnorgcountry As Global.System.Data.DataColumn
        
        Private columnorgwebsite As Global.System.Data.DataColumn
        
        Private columncontactname As Global.System.Data.DataColumn
        
        Private columncontacttitle As Global.System.Data.DataColumn
        
        Private columncontactemail As Global.System.Data.DataColumn
        
        Private columncontactphone As Global.System.Data.DataColumn
        
        Private columncontactphoneext As Global.System.Data.DataColumn
        
        Private columncontactfax As Global.System.Data.DataColumn
        
        Private columncontactfaxext As Global.System.Data.DataColumn
        
        Private columnleadnotes As Global.System.Data.DataColumn
        
        Private columnresumepath As Global.System.Data.DataColumn
        
        Private columncoverpath As Global.System.Data.DataColumn
        
        Private columndateadded As Global.System.Data.DataColumn
        
        Private columndatemodified As Global.System.Data.DataColumn
        
        Private columnrecommendpath As Global.System.Data.DataColumn
        
        Private columnreferencepath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "leads"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jobwebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobwebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgaddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgaddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgaddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgaddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgwebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgwebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contacttitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontacttitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactphoneextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactphoneext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactfaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contactfaxextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactfaxext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leadnotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleadnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resumepathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresumepath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coverpathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoverpath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateaddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateadded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datemodifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatemodified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recommendpathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecommendpath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property referencepathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreferencepath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As leadsRow
            Get
                Return CType(Me.Rows(index),leadsRow)
            End Get
        End Property
        
        Public Event leadsRowChanging As leadsRowChangeEventHandler
        
        Public Event leadsRowChanged As leadsRowChangeEventHandler
        
        Public Event leadsRowDeleting As leadsRowChangeEventHandler
        
        Public Event leadsRowDeleted As leadsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddleadsRow(ByVal row As leadsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddleadsRow(ByVal status As String, ByVal title As String, ByVal desc As String, ByVal jobwebsite As String, ByVal orgname As String, ByVal orgaddress1 As String, ByVal orgaddress2 As String, ByVal orgcity As String, ByVal orgstate As String, ByVal orgzip As String, ByVal orgcountry As String, ByVal orgwebsite As String, ByVal contactname As String, ByVal contacttitle As String, ByVal contactemail As String, ByVal contactphone As String, ByVal contactphoneext As String, ByVal contactfax As String, ByVal contactfaxext As String, ByVal leadnotes As String, ByVal resumepath As String, ByVal coverpath As String, ByVal dateadded As Date, ByVal datemodified As Date, ByVal recommendpath As String, ByVal referencepath As String) As leadsRow
            Dim rowleadsRow As leadsRow = CType(Me.NewRow,leadsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, status, title, desc, jobwebsite, orgname, orgaddress1, orgaddress2, orgcity, orgstate, orgzip, orgcountry, orgwebsite, contactname, contacttitle, contactemail, contactphone, contactphoneext, contactfax, contactfaxext, leadnotes, resumepath, coverpath, dateadded, datemodified, recommendpath, referencepath}
            rowleadsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowleadsRow)
            Return rowleadsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As leadsRow
            Return CType(Me.Rows.Find(New Object() {id}),leadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As leadsDataTable = CType(MyBase.Clone,leadsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New leadsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnstatus = MyBase.Columns("status")
            Me.columntitle = MyBase.Columns("title")
            Me.columndesc = MyBase.Columns("desc")
            Me.columnjobwebsite = MyBase.Columns("jobwebsite")
            Me.columnorgname = MyBase.Columns("orgname")
            Me.columnorgaddress1 = MyBase.Columns("orgaddress1")
            Me.columnorgaddress2 = MyBase.Columns("orgaddress2")
            Me.columnorgcity = MyBase.Columns("orgcity")
            Me.columnorgstate = MyBase.Columns("orgstate")
            Me.columnorgzip = MyBase.Columns("orgzip")
            Me.columnorgcountry = MyBase.Columns("orgcountry")
            Me.columnorgwebsite = MyBase.Columns("orgwebsite")
            Me.columncontactname = MyBase.Columns("contactname")
            Me.columncontacttitle = MyBase.Columns("contacttitle")
            Me.columncontactemail = MyBase.Columns("contactemail")
            Me.columncontactphone = MyBase.Columns("contactphone")
            Me.columncontactphoneext = MyBase.Columns("contactphoneext")
            Me.columncontactfax = MyBase.Columns("contactfax")
            Me.columncontactfaxext = MyBase.Columns("contactfaxext")
            Me.columnleadnotes = MyBase.Columns("leadnotes")
            Me.columnresumepath = MyBase.Columns("resumepath")
            Me.columncoverpath = MyBase.Columns("coverpath")
            Me.columndateadded = MyBase.Columns("dateadded")
            Me.columndatemodified = MyBase.Columns("datemodified")
            Me.columnrecommendpath = MyBase.Columns("recommendpath")
            Me.columnreferencepath = MyBase.Columns("referencepath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columntitle = New Global.System.Data.DataColumn("title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle)
            Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc)
            Me.columnjobwebsite = New Global.System.Data.DataColumn("jobwebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobwebsite)
            Me.columnorgname = New Global.System.Data.DataColumn("orgname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgname)
            Me.columnorgaddress1 = New Global.System.Data.DataColumn("orgaddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgaddress1)
            Me.columnorgaddress2 = New Global.System.Data.DataColumn("orgaddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgaddress2)
            Me.columnorgcity = New Global.System.Data.DataColumn("orgcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgcity)
            Me.columnorgstate = New Global.System.Data.DataColumn("orgstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgstate)
            Me.columnorgzip = New Global.System.Data.DataColumn("orgzip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgzip)
            Me.columnorgcountry = New Global.System.Data.DataColumn("orgcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgcountry)
            Me.columnorgwebsite = New Global.System.Data.DataColumn("orgwebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgwebsite)
            Me.columncontactname = New Global.System.Data.DataColumn("contactname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactname)
            Me.columncontacttitle = New Global.System.Data.DataColumn("contacttitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontacttitle)
            Me.columncontactemail = New Global.System.Data.DataColumn("contactemail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactemail)
            Me.columncontactphone = New Global.System.Data.DataColumn("contactphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactphone)
            Me.columncontactphoneext = New Global.System.Data.DataColumn("contactphoneext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactphoneext)
            Me.columncontactfax = New Global.System.Data.DataColumn("contactfax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactfax)
            Me.columncontactfaxext = New Global.System.Data.DataColumn("contactfaxext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactfaxext)
            Me.columnleadnotes = New Global.System.Data.DataColumn("leadnotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleadnotes)
            Me.columnresumepath = New Global.System.Data.DataColumn("resumepath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresumepath)
            Me.columncoverpath = New Global.System.Data.DataColumn("coverpath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoverpath)
            Me.columndateadded = New Global.System.Data.DataColumn("dateadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateadded)
            Me.columndatemodified = New Global.System.Data.DataColumn("datemodified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatemodified)
            Me.columnrecommendpath = New Global.System.Data.DataColumn("recommendpath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecommendpath)
            Me.columnreferencepath = New Global.System.Data.DataColumn("referencepath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferencepath)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnstatus.AllowDBNull = false
            Me.columnstatus.MaxLength = 536870911
            Me.columntitle.AllowDBNull = false
            Me.columntitle.MaxLength = 536870911
            Me.columndesc.AllowDBNull = false
            Me.columndesc.MaxLength = 536870911
            Me.columnjobwebsite.AllowDBNull = false
            Me.columnjobwebsite.MaxLength = 1000
            Me.columnorgname.AllowDBNull = false
            Me.columnorgname.MaxLength = 100
            Me.columnorgaddress1.AllowDBNull = false
            Me.columnorgaddress1.MaxLength = 100
            Me.columnorgaddress2.AllowDBNull = false
            Me.columnorgaddress2.MaxLength = 100
            Me.columnorgcity.AllowDBNull = false
            Me.columnorgcity.MaxLength = 100
            Me.columnorgstate.AllowDBNull = false
            Me.columnorgstate.MaxLength = 100
            Me.columnorgzip.AllowDBNull = false
            Me.columnorgzip.MaxLength = 100
            Me.columnorgcountry.AllowDBNull = false
            Me.columnorgcountry.MaxLength = 100
            Me.columnorgwebsite.AllowDBNull = false
            Me.columnorgwebsite.MaxLength = 1000
            Me.columncontactname.AllowDBNull = false
            Me.columncontactname.MaxLength = 100
            Me.columncontacttitle.AllowDBNull = false
            Me.columncontacttitle.MaxLength = 100
            Me.columncontactemail.AllowDBNull = false
            Me.columncontactemail.MaxLength = 100
            Me.columncontactphone.AllowDBNull = false
            Me.columncontactphone.MaxLength = 100
            Me.columncontactphoneext.AllowDBNull = false
            Me.columncontactphoneext.MaxLength = 100
            Me.columncontactfax.AllowDBNull = false
            Me.columncontactfax.MaxLength = 100
            Me.columncontactfaxext.AllowDBNull = false
            Me.columncontactfaxext.MaxLength = 100
            Me.columnleadnotes.AllowDBNull = false
            Me.columnleadnotes.MaxLength = 536870911
            Me.columnresumepath.AllowDBNull = false
            Me.columnresumepath.MaxLength = 1000
            Me.columncoverpath.AllowDBNull = false
            Me.columncoverpath.MaxLength = 1000
            Me.columndateadded.AllowDBNull = false
            Me.columndatemodified.AllowDBNull = false
            Me.columnrecommendpath.AllowDBNull = false
            Me.columnrecommendpath.MaxLength = 1000
            Me.columnreferencepath.AllowDBNull = false
            Me.columnreferencepath.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewleadsRow() As leadsRow
            Return CType(Me.NewRow,leadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New leadsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(leadsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.leadsRowChangedEvent) Is Nothing) Then
                RaiseEvent leadsRowChanged(Me, New leadsRowChangeEvent(CType(e.Row,leadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.leadsRowChangingEvent) Is Nothing) Then
                RaiseEvent leadsRowChanging(Me, New leadsRowChangeEvent(CType(e.Row,leadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.leadsRowDeletedEvent) Is Nothing) Then
                RaiseEvent leadsRowDeleted(Me, New leadsRowChangeEvent(CType(e.Row,leadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.leadsRowDeletingEvent) Is Nothing) Then
                RaiseEvent leadsRowDeleting(Me, New leadsRowChangeEvent(CType(e.Row,leadsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveleadsRow(ByVal row As leadsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As edbDataSet = New edbDataSet()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "leadsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class miscDataTable
        Inherits Global.System.Data.TypedTableBase(Of miscRow)
        
        Private columninstalldate As Global.System.Data.DataColumn
        
        Private columnusername As Global.System.Data.DataColumn
        
        Private columnregcode As Global.System.Data.DataColumn
        
        Private columnagreeeula As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "misc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property installdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstalldate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agreeeulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagreeeula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As miscRow
            Get
                Return CType(Me.Rows(index),miscRow)
            End Get
        End Property
        
        Public Event miscRowChanging As miscRowChangeEventHandler
        
        Public Event miscRowChanged As miscRowChangeEventHandler
        
        Public Event miscRowDeleting As miscRowChangeEventHandler
        
        Public Event miscRowDeleted As miscRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmiscRow(ByVal row As miscRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmiscRow(ByVal installdate As Date, ByVal username As String, ByVal regcode As String, ByVal agreeeula As Byte) As miscRow
            Dim rowmiscRow As miscRow = CType(Me.NewRow,miscRow)
            Dim columnValuesArray() As Object = New Object() {installdate, username, regcode, agreeeula}
            rowmiscRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmiscRow)
            Return rowmiscRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByinstalldate(ByVal installdate As Date) As miscRow
            Return CType(Me.Rows.Find(New Object() {installdate}),miscRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As miscDataTable = CType(MyBase.Clone,miscDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New miscDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninstalldate = MyBase.Columns("installdate")
            Me.columnusername = MyBase.Columns("username")
            Me.columnregcode = MyBase.Columns("regcode")
            Me.columnagreeeula = MyBase.Columns("agreeeula")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninstalldate = New Global.System.Data.DataColumn("installdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstalldate)
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columnregcode = New Global.System.Data.DataColumn("regcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregcode)
            Me.columnagreeeula = New Global.System.Data.DataColumn("agreeeula", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagreeeula)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninstalldate}, true))
            Me.columninstalldate.AllowDBNull = false
            Me.columninstalldate.Unique = true
            Me.columnusername.AllowDBNull = false
            Me.columnusername.MaxLength = 100
            Me.columnregcode.AllowDBNull = false
            Me.columnregcode.MaxLength = 100
            Me.columnagreeeula.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmiscRow() As miscRow
            Return CType(Me.NewRow,miscRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New miscRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(miscRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.miscRowChangedEvent) Is Nothing) Then
                RaiseEvent miscRowChanged(Me, New miscRowChangeEvent(CType(e.Row,miscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.miscRowChangingEvent) Is Nothing) Then
                RaiseEvent miscRowChanging(Me, New miscRowChangeEvent(CType(e.Row,miscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.miscRowDeletedEvent) Is Nothing) Then
                RaiseEvent miscRowDeleted(Me, New miscRowChangeEvent(CType(e.Row,miscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.miscRowDeletingEvent) Is Nothing) Then
                RaiseEvent miscRowDeleting(Me, New miscRowChangeEvent(CType(e.Row,miscRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovemiscRow(ByVal row As miscRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As edbDataSet = New edbDataSet()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "miscDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class calendarRow
        Inherits Global.System.Data.DataRow
        
        Private tablecalendar As calendarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecalendar = CType(Me.Table,calendarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calid() As Integer
            Get
                Return CType(Me(Me.tablecalendar.calidColumn),Integer)
            End Get
            Set
                Me(Me.tablecalendar.calidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caltype() As Byte
            Get
                Return CType(Me(Me.tablecalendar.caltypeColumn),Byte)
            End Get
            Set
                Me(Me.tablecalendar.caltypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caldatedue() As Date
            Get
                Return CType(Me(Me.tablecalendar.caldatedueColumn),Date)
            End Get
            Set
                Me(Me.tablecalendar.caldatedueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caldateremind() As Date
            Get
                Return CType(Me(Me.tablecalendar.caldateremindColumn),Date)
            End Get
            Set
                Me(Me.tablecalendar.caldateremindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calremind() As Byte
            Get
                Return CType(Me(Me.tablecalendar.calremindColumn),Byte)
            End Get
            Set
                Me(Me.tablecalendar.calremindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caltitle() As String
            Get
                Return CType(Me(Me.tablecalendar.caltitleColumn),String)
            End Get
            Set
                Me(Me.tablecalendar.caltitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caldetails() As String
            Get
                Return CType(Me(Me.tablecalendar.caldetailsColumn),String)
            End Get
            Set
                Me(Me.tablecalendar.caldetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calleadlink() As Integer
            Get
                Return CType(Me(Me.tablecalendar.calleadlinkColumn),Integer)
            End Get
            Set
                Me(Me.tablecalendar.calleadlinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calremindnum() As Integer
            Get
                Return CType(Me(Me.tablecalendar.calremindnumColumn),Integer)
            End Get
            Set
                Me(Me.tablecalendar.calremindnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calremindtnumtype() As Byte
            Get
                Return CType(Me(Me.tablecalendar.calremindtnumtypeColumn),Byte)
            End Get
            Set
                Me(Me.tablecalendar.calremindtnumtypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class jobwebsitesRow
        Inherits Global.System.Data.DataRow
        
        Private tablejobwebsites As jobwebsitesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablejobwebsites = CType(Me.Table,jobwebsitesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property siteid() As Integer
            Get
                Return CType(Me(Me.tablejobwebsites.siteidColumn),Integer)
            End Get
            Set
                Me(Me.tablejobwebsites.siteidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sitename() As String
            Get
                Return CType(Me(Me.tablejobwebsites.sitenameColumn),String)
            End Get
            Set
                Me(Me.tablejobwebsites.sitenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property siteurl() As String
            Get
                Return CType(Me(Me.tablejobwebsites.siteurlColumn),String)
            End Get
            Set
                Me(Me.tablejobwebsites.siteurlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sitedefault() As Byte
            Get
                Return CType(Me(Me.tablejobwebsites.sitedefaultColumn),Byte)
            End Get
            Set
                Me(Me.tablejobwebsites.sitedefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property siteenabled() As Byte
            Get
                Return CType(Me(Me.tablejobwebsites.siteenabledColumn),Byte)
            End Get
            Set
                Me(Me.tablejobwebsites.siteenabledColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class leadsRow
        Inherits Global.System.Data.DataRow
        
        Private tableleads As leadsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableleads = CType(Me.Table,leadsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableleads.idColumn),Integer)
            End Get
            Set
                Me(Me.tableleads.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Return CType(Me(Me.tableleads.statusColumn),String)
            End Get
            Set
                Me(Me.tableleads.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property title() As String
            Get
                Return CType(Me(Me.tableleads.titleColumn),String)
            End Get
            Set
                Me(Me.tableleads.titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc() As String
            Get
                Return CType(Me(Me.tableleads.descColumn),String)
            End Get
            Set
                Me(Me.tableleads.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jobwebsite() As String
            Get
                Return CType(Me(Me.tableleads.jobwebsiteColumn),String)
            End Get
            Set
                Me(Me.tableleads.jobwebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgname() As String
            Get
                Return CType(Me(Me.tableleads.orgnameColumn),String)
            End Get
            Set
                Me(Me.tableleads.orgnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgaddress1() As String
            Get
                Return CType(Me(Me.tableleads.orgaddress1Column),String)
            End Get
            Set
                Me(Me.tableleads.orgaddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgaddress2() As String
            Get
                Return CType(Me(Me.tableleads.orgaddress2Column),String)
            End Get
            Set
                Me(Me.tableleads.orgaddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgcity() As String
            Get
                Return CType(Me(Me.tableleads.orgcityColumn),String)
            End Get
            Set
                Me(Me.tableleads.orgcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgstate() As String
            Get
                Return CType(Me(Me.tableleads.orgstateColumn),String)
            End Get
            Set
                Me(Me.tableleads.orgstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgzip() As String
            Get
                Return CType(Me(Me.tableleads.orgzipColumn),String)
            End Get
            Set
                Me(Me.tableleads.orgzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgcountry() As String
            Get
                Return CType(Me(Me.tableleads.orgcountryColumn),String)
            End Get
            Set
                Me(Me.tableleads.orgcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgwebsite() As String
            Get
                Return CType(Me(Me.tableleads.orgwebsiteColumn),String)
            End Get
            Set
                Me(Me.tableleads.orgwebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactname() As String
            Get
                Return CType(Me(Me.tableleads.contactnameColumn),String)
            End Get
            Set
                Me(Me.tableleads.contactnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contacttitle() As String
            Get
                Return CType(Me(Me.tableleads.contacttitleColumn),String)
            End Get
            Set
                Me(Me.tableleads.contacttitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactemail() As String
            Get
                Return CType(Me(Me.tableleads.contactemailColumn),String)
            End Get
            Set
                Me(Me.tableleads.contactemailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactphone() As String
            Get
                Return CType(Me(Me.tableleads.contactphoneColumn),String)
            End Get
            Set
                Me(Me.tableleads.contactphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactphoneext() As String
            Get
                Return CType(Me(Me.tableleads.contactphoneextColumn),String)
            End Get
            Set
                Me(Me.tableleads.contactphoneextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactfax() As String
            Get
                Return CType(Me(Me.tableleads.contactfaxColumn),String)
            End Get
            Set
                Me(Me.tableleads.contactfaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactfaxext() As String
            Get
                Return CType(Me(Me.tableleads.contactfaxextColumn),String)
            End Get
            Set
                Me(Me.tableleads.contactfaxextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leadnotes() As String
            Get
                Return CType(Me(Me.tableleads.leadnotesColumn),String)
            End Get
            Set
                Me(Me.tableleads.leadnotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resumepath() As String
            Get
                Return CType(Me(Me.tableleads.resumepathColumn),String)
            End Get
            Set
                Me(Me.tableleads.resumepathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coverpath() As String
            Get
                Return CType(Me(Me.tableleads.coverpathColumn),String)
            End Get
            Set
                Me(Me.tableleads.coverpathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateadded() As Date
            Get
                Return CType(Me(Me.tableleads.dateaddedColumn),Date)
            End Get
            Set
                Me(Me.tableleads.dateaddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datemodified() As Date
            Get
                Return CType(Me(Me.tableleads.datemodifiedColumn),Date)
            End Get
            Set
                Me(Me.tableleads.datemodifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recommendpath() As String
            Get
                Return CType(Me(Me.tableleads.recommendpathColumn),String)
            End Get
            Set
                Me(Me.tableleads.recommendpathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property referencepath() As String
            Get
                Return CType(Me(Me.tableleads.referencepathColumn),String)
            End Get
            Set
                Me(Me.tableleads.referencepathColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class miscRow
        Inherits Global.System.Data.DataRow
        
        Private tablemisc As miscDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemisc = CType(Me.Table,miscDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property installdate() As Date
            Get
                Return CType(Me(Me.tablemisc.installdateColumn),Date)
            End Get
            Set
                Me(Me.tablemisc.installdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Return CType(Me(Me.tablemisc.usernameColumn),String)
            End Get
            Set
                Me(Me.tablemisc.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regcode() As String
            Get
                Return CType(Me(Me.tablemisc.regcodeColumn),String)
            End Get
            Set
                Me(Me.tablemisc.regcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agreeeula() As Byte
            Get
                Return CType(Me(Me.tablemisc.agreeeulaColumn),Byte)
            End Get
            Set
                Me(Me.tablemisc.agreeeulaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class calendarRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As calendarRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As calendarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As calendarRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class jobwebsitesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As jobwebsitesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As jobwebsitesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As jobwebsitesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class leadsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As leadsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As leadsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As leadsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class miscRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As miscRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As miscRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As miscRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
