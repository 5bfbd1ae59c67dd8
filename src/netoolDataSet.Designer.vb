'''<summary>
'''表示强类型 DataSet。
'''</summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("netoolDataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class netoolDataSet
    Inherits DataSet
    
    Private tablenetlog As netlogDataTable
    
    Private tablelocalconnect As localconnectDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("netlog")) Is Nothing) Then
                MyBase.Tables.Add(New netlogDataTable(ds.Tables("netlog")))
            End If
            If (Not (ds.Tables("localconnect")) Is Nothing) Then
                MyBase.Tables.Add(New localconnectDataTable(ds.Tables("localconnect")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property netlog() As netlogDataTable
        Get
            Return Me.tablenetlog
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property localconnect() As localconnectDataTable
        Get
            Return Me.tablelocalconnect
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As netoolDataSet = CType(MyBase.Clone,netoolDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("netlog")) Is Nothing) Then
                MyBase.Tables.Add(New netlogDataTable(ds.Tables("netlog")))
            End If
            If (Not (ds.Tables("localconnect")) Is Nothing) Then
                MyBase.Tables.Add(New localconnectDataTable(ds.Tables("localconnect")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablenetlog = CType(MyBase.Tables("netlog"),netlogDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenetlog) Is Nothing) Then
                Me.tablenetlog.InitVars
            End If
        End If
        Me.tablelocalconnect = CType(MyBase.Tables("localconnect"),localconnectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelocalconnect) Is Nothing) Then
                Me.tablelocalconnect.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "netoolDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/netoolDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablenetlog = New netlogDataTable
        MyBase.Tables.Add(Me.tablenetlog)
        Me.tablelocalconnect = New localconnectDataTable
        MyBase.Tables.Add(Me.tablelocalconnect)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializenetlog() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelocalconnect() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As netoolDataSet = New netoolDataSet
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    
    Public Delegate Sub netlogRowChangeEventHandler(ByVal sender As Object, ByVal e As netlogRowChangeEvent)
    
    Public Delegate Sub localconnectRowChangeEventHandler(ByVal sender As Object, ByVal e As localconnectRowChangeEvent)
    
    '''<summary>
    '''表示强类型的 DataTable 类。
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class netlogDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnidid As DataColumn
        
        Private columntime As DataColumn
        
        Private columncmdstr As DataColumn
        
        Private columnhost As DataColumn
        
        Private columntxt As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "netlog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ididColumn() As DataColumn
            Get
                Return Me.columnidid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property timeColumn() As DataColumn
            Get
                Return Me.columntime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmdstrColumn() As DataColumn
            Get
                Return Me.columncmdstr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hostColumn() As DataColumn
            Get
                Return Me.columnhost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtColumn() As DataColumn
            Get
                Return Me.columntxt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As netlogRow
            Get
                Return CType(Me.Rows(index),netlogRow)
            End Get
        End Property
        
        Public Event netlogRowChanging As netlogRowChangeEventHandler
        
        Public Event netlogRowChanged As netlogRowChangeEventHandler
        
        Public Event netlogRowDeleting As netlogRowChangeEventHandler
        
        Public Event netlogRowDeleted As netlogRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddnetlogRow(ByVal row As netlogRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddnetlogRow(ByVal time As Date, ByVal cmdstr As String, ByVal host As String, ByVal txt As String) As netlogRow
            Dim rownetlogRow As netlogRow = CType(Me.NewRow,netlogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, time, cmdstr, host, txt}
            rownetlogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rownetlogRow)
            Return rownetlogRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidid(ByVal idid As Integer) As netlogRow
            Return CType(Me.Rows.Find(New Object() {idid}),netlogRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As netlogDataTable = CType(MyBase.Clone,netlogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New netlogDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidid = MyBase.Columns("idid")
            Me.columntime = MyBase.Columns("time")
            Me.columncmdstr = MyBase.Columns("cmdstr")
            Me.columnhost = MyBase.Columns("host")
            Me.columntxt = MyBase.Columns("txt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidid = New DataColumn("idid", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidid)
            Me.columntime = New DataColumn("time", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime)
            Me.columncmdstr = New DataColumn("cmdstr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmdstr)
            Me.columnhost = New DataColumn("host", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhost)
            Me.columntxt = New DataColumn("txt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnidid}, true))
            Me.columnidid.AutoIncrement = true
            Me.columnidid.AutoIncrementSeed = -1
            Me.columnidid.AutoIncrementStep = -1
            Me.columnidid.AllowDBNull = false
            Me.columnidid.Unique = true
            Me.columncmdstr.MaxLength = 50
            Me.columnhost.MaxLength = 50
            Me.columntxt.MaxLength = 536870910
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewnetlogRow() As netlogRow
            Return CType(Me.NewRow,netlogRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New netlogRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(netlogRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent netlogRowChanged(Me, New netlogRowChangeEvent(CType(e.Row,netlogRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent netlogRowChanging(Me, New netlogRowChangeEvent(CType(e.Row,netlogRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent netlogRowDeleted(Me, New netlogRowChangeEvent(CType(e.Row,netlogRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent netlogRowDeleting(Me, New netlogRowChangeEvent(CType(e.Row,netlogRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovenetlogRow(ByVal row As netlogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As netoolDataSet = New netoolDataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "netlogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    '''表示强类型的 DataTable 类。
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class localconnectDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnLocalEndPoint As DataColumn
        
        Private columnRemoteEndPoint As DataColumn
        
        Private columnlocalport As DataColumn
        
        Private columnremoteport As DataColumn
        
        Private columnstat As DataColumn
        
        Private columnidid As DataColumn
        
        Private columncmdname As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "localconnect"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalEndPointColumn() As DataColumn
            Get
                Return Me.columnLocalEndPoint
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemoteEndPointColumn() As DataColumn
            Get
                Return Me.columnRemoteEndPoint
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localportColumn() As DataColumn
            Get
                Return Me.columnlocalport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property remoteportColumn() As DataColumn
            Get
                Return Me.columnremoteport
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statColumn() As DataColumn
            Get
                Return Me.columnstat
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ididColumn() As DataColumn
            Get
                Return Me.columnidid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmdnameColumn() As DataColumn
            Get
                Return Me.columncmdname
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As localconnectRow
            Get
                Return CType(Me.Rows(index),localconnectRow)
            End Get
        End Property
        
        Public Event localconnectRowChanging As localconnectRowChangeEventHandler
        
        Public Event localconnectRowChanged As localconnectRowChangeEventHandler
        
        Public Event localconnectRowDeleting As localconnectRowChangeEventHandler
        
        Public Event localconnectRowDeleted As localconnectRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddlocalconnectRow(ByVal row As localconnectRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddlocalconnectRow(ByVal LocalEndPoint As String, ByVal RemoteEndPoint As String, ByVal localport As String, ByVal remoteport As String, ByVal stat As String, ByVal cmdname As String) As localconnectRow
            Dim rowlocalconnectRow As localconnectRow = CType(Me.NewRow,localconnectRow)
            Dim columnValuesArray() As Object = New Object() {LocalEndPoint, RemoteEndPoint, localport, remoteport, stat, Nothing, cmdname}
            rowlocalconnectRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlocalconnectRow)
            Return rowlocalconnectRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidid(ByVal idid As Integer) As localconnectRow
            Return CType(Me.Rows.Find(New Object() {idid}),localconnectRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As localconnectDataTable = CType(MyBase.Clone,localconnectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New localconnectDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLocalEndPoint = MyBase.Columns("LocalEndPoint")
            Me.columnRemoteEndPoint = MyBase.Columns("RemoteEndPoint")
            Me.columnlocalport = MyBase.Columns("localport")
            Me.columnremoteport = MyBase.Columns("remoteport")
            Me.columnstat = MyBase.Columns("stat")
            Me.columnidid = MyBase.Columns("idid")
            Me.columncmdname = MyBase.Columns("cmdname")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLocalEndPoint = New DataColumn("LocalEndPoint", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalEndPoint)
            Me.columnRemoteEndPoint = New DataColumn("RemoteEndPoint", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoteEndPoint)
            Me.columnlocalport = New DataColumn("localport", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalport)
            Me.columnremoteport = New DataColumn("remoteport", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremoteport)
            Me.columnstat = New DataColumn("stat", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstat)
            Me.columnidid = New DataColumn("idid", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidid)
            Me.columncmdname = New DataColumn("cmdname", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmdname)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnidid}, true))
            Me.columnLocalEndPoint.MaxLength = 50
            Me.columnRemoteEndPoint.MaxLength = 50
            Me.columnlocalport.MaxLength = 50
            Me.columnremoteport.MaxLength = 50
            Me.columnstat.MaxLength = 50
            Me.columnidid.AutoIncrement = true
            Me.columnidid.AutoIncrementSeed = -1
            Me.columnidid.AutoIncrementStep = -1
            Me.columnidid.AllowDBNull = false
            Me.columnidid.Unique = true
            Me.columncmdname.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewlocalconnectRow() As localconnectRow
            Return CType(Me.NewRow,localconnectRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New localconnectRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(localconnectRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent localconnectRowChanged(Me, New localconnectRowChangeEvent(CType(e.Row,localconnectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent localconnectRowChanging(Me, New localconnectRowChangeEvent(CType(e.Row,localconnectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent localconnectRowDeleted(Me, New localconnectRowChangeEvent(CType(e.Row,localconnectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent localconnectRowDeleting(Me, New localconnectRowChangeEvent(CType(e.Row,localconnectRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovelocalconnectRow(ByVal row As localconnectRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As netoolDataSet = New netoolDataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "localconnectDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    '''表示 netlog 表中的一行的强类型行。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class netlogRow
        Inherits DataRow
        
        Private tablenetlog As netlogDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablenetlog = CType(Me.Table,netlogDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idid() As Integer
            Get
                Return CType(Me(Me.tablenetlog.ididColumn),Integer)
            End Get
            Set
                Me(Me.tablenetlog.ididColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time() As Date
            Get
                Try 
                    Return CType(Me(Me.tablenetlog.timeColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""netlog""中列""time""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablenetlog.timeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmdstr() As String
            Get
                Try 
                    Return CType(Me(Me.tablenetlog.cmdstrColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""netlog""中列""cmdstr""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablenetlog.cmdstrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property host() As String
            Get
                Try 
                    Return CType(Me(Me.tablenetlog.hostColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""netlog""中列""host""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablenetlog.hostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt() As String
            Get
                Try 
                    Return CType(Me(Me.tablenetlog.txtColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""netlog""中列""txt""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablenetlog.txtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimeNull() As Boolean
            Return Me.IsNull(Me.tablenetlog.timeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimeNull()
            Me(Me.tablenetlog.timeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmdstrNull() As Boolean
            Return Me.IsNull(Me.tablenetlog.cmdstrColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmdstrNull()
            Me(Me.tablenetlog.cmdstrColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshostNull() As Boolean
            Return Me.IsNull(Me.tablenetlog.hostColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethostNull()
            Me(Me.tablenetlog.hostColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtNull() As Boolean
            Return Me.IsNull(Me.tablenetlog.txtColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtNull()
            Me(Me.tablenetlog.txtColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''表示 localconnect 表中的一行的强类型行。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class localconnectRow
        Inherits DataRow
        
        Private tablelocalconnect As localconnectDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablelocalconnect = CType(Me.Table,localconnectDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalEndPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocalconnect.LocalEndPointColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""localconnect""中列""LocalEndPoint""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablelocalconnect.LocalEndPointColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemoteEndPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocalconnect.RemoteEndPointColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""localconnect""中列""RemoteEndPoint""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablelocalconnect.RemoteEndPointColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localport() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocalconnect.localportColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""localconnect""中列""localport""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablelocalconnect.localportColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property remoteport() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocalconnect.remoteportColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""localconnect""中列""remoteport""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablelocalconnect.remoteportColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stat() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocalconnect.statColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""localconnect""中列""stat""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablelocalconnect.statColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idid() As Integer
            Get
                Return CType(Me(Me.tablelocalconnect.ididColumn),Integer)
            End Get
            Set
                Me(Me.tablelocalconnect.ididColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmdname() As String
            Get
                Try 
                    Return CType(Me(Me.tablelocalconnect.cmdnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("表""localconnect""中列""cmdname""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablelocalconnect.cmdnameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalEndPointNull() As Boolean
            Return Me.IsNull(Me.tablelocalconnect.LocalEndPointColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalEndPointNull()
            Me(Me.tablelocalconnect.LocalEndPointColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemoteEndPointNull() As Boolean
            Return Me.IsNull(Me.tablelocalconnect.RemoteEndPointColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemoteEndPointNull()
            Me(Me.tablelocalconnect.RemoteEndPointColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalportNull() As Boolean
            Return Me.IsNull(Me.tablelocalconnect.localportColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalportNull()
            Me(Me.tablelocalconnect.localportColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsremoteportNull() As Boolean
            Return Me.IsNull(Me.tablelocalconnect.remoteportColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetremoteportNull()
            Me(Me.tablelocalconnect.remoteportColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatNull() As Boolean
            Return Me.IsNull(Me.tablelocalconnect.statColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatNull()
            Me(Me.tablelocalconnect.statColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmdnameNull() As Boolean
            Return Me.IsNull(Me.tablelocalconnect.cmdnameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmdnameNull()
            Me(Me.tablelocalconnect.cmdnameColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''行更改事件参数
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class netlogRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As netlogRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As netlogRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As netlogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''行更改事件参数
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class localconnectRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As localconnectRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As localconnectRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As localconnectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
