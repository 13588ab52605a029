'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FoodDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class FoodDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableFoodTable As FoodTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FoodTable")) Is Nothing) Then
                MyBase.Tables.Add(New FoodTableDataTable(ds.Tables("FoodTable")))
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
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoodTable() As FoodTableDataTable
        Get
            Return Me.tableFoodTable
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
        Dim cln As FoodDataSet = CType(MyBase.Clone,FoodDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("FoodTable")) Is Nothing) Then
                MyBase.Tables.Add(New FoodTableDataTable(ds.Tables("FoodTable")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableFoodTable = CType(MyBase.Tables("FoodTable"),FoodTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodTable) Is Nothing) Then
                Me.tableFoodTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FoodDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FoodDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoodTable = New FoodTableDataTable
        MyBase.Tables.Add(Me.tableFoodTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFoodTable() As Boolean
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
        Dim ds As FoodDataSet = New FoodDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub FoodTableRowChangeEventHandler(ByVal sender As Object, ByVal e As FoodTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FoodTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRecNo As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnCaloriesConsumed As Global.System.Data.DataColumn
        
        Private columnCaloriesLeft As Global.System.Data.DataColumn
        
        Private columnFood1 As Global.System.Data.DataColumn
        
        Private columnFood2 As Global.System.Data.DataColumn
        
        Private columnFood3 As Global.System.Data.DataColumn
        
        Private columnFood4 As Global.System.Data.DataColumn
        
        Private columnFood5 As Global.System.Data.DataColumn
        
        Private columnFood6 As Global.System.Data.DataColumn
        
        Private columnFood7 As Global.System.Data.DataColumn
        
        Private columnFood8 As Global.System.Data.DataColumn
        
        Private columnFood9 As Global.System.Data.DataColumn
        
        Private columnFood10 As Global.System.Data.DataColumn
        
        Private columnFood11 As Global.System.Data.DataColumn
        
        Private columnFood12 As Global.System.Data.DataColumn
        
        Private columnFood13 As Global.System.Data.DataColumn
        
        Private columnFood14 As Global.System.Data.DataColumn
        
        Private columnFood15 As Global.System.Data.DataColumn
        
        Private columnFood16 As Global.System.Data.DataColumn
        
        Private columnCal1 As Global.System.Data.DataColumn
        
        Private columnCal2 As Global.System.Data.DataColumn
        
        Private columnCal3 As Global.System.Data.DataColumn
        
        Private columnCal4 As Global.System.Data.DataColumn
        
        Private columnCal5 As Global.System.Data.DataColumn
        
        Private columnCal6 As Global.System.Data.DataColumn
        
        Private columnCal7 As Global.System.Data.DataColumn
        
        Private columnCal8 As Global.System.Data.DataColumn
        
        Private columnCal9 As Global.System.Data.DataColumn
        
        Private columnCal10 As Global.System.Data.DataColumn
        
        Private columnCal11 As Global.System.Data.DataColumn
        
        Private columnCal12 As Global.System.Data.DataColumn
        
        Private columnCal13 As Global.System.Data.DataColumn
        
        Private columnCal14 As Global.System.Data.DataColumn
        
        Private columnCal15 As Global.System.Data.DataColumn
        
        Private columnCal16 As Global.System.Data.DataColumn
        
        Private columnCal17 As Global.System.Data.DataColumn
        
        Private columnCal18 As Global.System.Data.DataColumn
        
        Private columnCal19 As Global.System.Data.DataColumn
        
        Private columnCal20 As Global.System.Data.DataColumn
        
        Private columnCal21 As Global.System.Data.DataColumn
        
        Private columnCal22 As Global.System.Data.DataColumn
        
        Private columnCal23 As Global.System.Data.DataColumn
        
        Private columnCal24 As Global.System.Data.DataColumn
        
        Private columnFood17 As Global.System.Data.DataColumn
        
        Private columnFood18 As Global.System.Data.DataColumn
        
        Private columnFood19 As Global.System.Data.DataColumn
        
        Private columnFood20 As Global.System.Data.DataColumn
        
        Private columnFood21 As Global.System.Data.DataColumn
        
        Private columnFood22 As Global.System.Data.DataColumn
        
        Private columnFood23 As Global.System.Data.DataColumn
        
        Private columnFood24 As Global.System.Data.DataColumn
        
        Private columnAllowance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoodTable"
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
        Public ReadOnly Property RecNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaloriesConsumedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaloriesConsumed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaloriesLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaloriesLeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cal24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Food24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowance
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoodTableRow
            Get
                Return CType(Me.Rows(index),FoodTableRow)
            End Get
        End Property
        
        Public Event FoodTableRowChanging As FoodTableRowChangeEventHandler
        
        Public Event FoodTableRowChanged As FoodTableRowChangeEventHandler
        
        Public Event FoodTableRowDeleting As FoodTableRowChangeEventHandler
        
        Public Event FoodTableRowDeleted As FoodTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFoodTableRow(ByVal row As FoodTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFoodTableRow( _
                    ByVal _Date As Date,  _
                    ByVal CaloriesConsumed As Decimal,  _
                    ByVal CaloriesLeft As Decimal,  _
                    ByVal Food1 As String,  _
                    ByVal Food2 As String,  _
                    ByVal Food3 As String,  _
                    ByVal Food4 As String,  _
                    ByVal Food5 As String,  _
                    ByVal Food6 As String,  _
                    ByVal Food7 As String,  _
                    ByVal Food8 As String,  _
                    ByVal Food9 As String,  _
                    ByVal Food10 As String,  _
                    ByVal Food11 As String,  _
                    ByVal Food12 As String,  _
                    ByVal Food13 As String,  _
                    ByVal Food14 As String,  _
                    ByVal Food15 As String,  _
                    ByVal Food16 As String,  _
                    ByVal Cal1 As Decimal,  _
                    ByVal Cal2 As Decimal,  _
                    ByVal Cal3 As Decimal,  _
                    ByVal Cal4 As Decimal,  _
                    ByVal Cal5 As Decimal,  _
                    ByVal Cal6 As Decimal,  _
                    ByVal Cal7 As Decimal,  _
                    ByVal Cal8 As Decimal,  _
                    ByVal Cal9 As Decimal,  _
                    ByVal Cal10 As Decimal,  _
                    ByVal Cal11 As Decimal,  _
                    ByVal Cal12 As Decimal,  _
                    ByVal Cal13 As Decimal,  _
                    ByVal Cal14 As Decimal,  _
                    ByVal Cal15 As Decimal,  _
                    ByVal Cal16 As Decimal,  _
                    ByVal Cal17 As Integer,  _
                    ByVal Cal18 As Integer,  _
                    ByVal Cal19 As Integer,  _
                    ByVal Cal20 As Integer,  _
                    ByVal Cal21 As Integer,  _
                    ByVal Cal22 As Integer,  _
                    ByVal Cal23 As Integer,  _
                    ByVal Cal24 As Integer,  _
                    ByVal Food17 As String,  _
                    ByVal Food18 As String,  _
                    ByVal Food19 As String,  _
                    ByVal Food20 As String,  _
                    ByVal Food21 As String,  _
                    ByVal Food22 As String,  _
                    ByVal Food23 As String,  _
                    ByVal Food24 As String,  _
                    ByVal Allowance As Integer) As FoodTableRow
            Dim rowFoodTableRow As FoodTableRow = CType(Me.NewRow,FoodTableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, CaloriesConsumed, CaloriesLeft, Food1, Food2, Food3, Food4, Food5, Food6, Food7, Food8, Food9, Food10, Food11, Food12, Food13, Food14, Food15, Food16, Cal1, Cal2, Cal3, Cal4, Cal5, Cal6, Cal7, Cal8, Cal9, Cal10, Cal11, Cal12, Cal13, Cal14, Cal15, Cal16, Cal17, Cal18, Cal19, Cal20, Cal21, Cal22, Cal23, Cal24, Food17, Food18, Food19, Food20, Food21, Food22, Food23, Food24, Allowance}
            rowFoodTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoodTableRow)
            Return rowFoodTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecNo(ByVal RecNo As Integer) As FoodTableRow
            Return CType(Me.Rows.Find(New Object() {RecNo}),FoodTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoodTableDataTable = CType(MyBase.Clone,FoodTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoodTableDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnCaloriesConsumed = MyBase.Columns("CaloriesConsumed")
            Me.columnCaloriesLeft = MyBase.Columns("CaloriesLeft")
            Me.columnFood1 = MyBase.Columns("Food1")
            Me.columnFood2 = MyBase.Columns("Food2")
            Me.columnFood3 = MyBase.Columns("Food3")
            Me.columnFood4 = MyBase.Columns("Food4")
            Me.columnFood5 = MyBase.Columns("Food5")
            Me.columnFood6 = MyBase.Columns("Food6")
            Me.columnFood7 = MyBase.Columns("Food7")
            Me.columnFood8 = MyBase.Columns("Food8")
            Me.columnFood9 = MyBase.Columns("Food9")
            Me.columnFood10 = MyBase.Columns("Food10")
            Me.columnFood11 = MyBase.Columns("Food11")
            Me.columnFood12 = MyBase.Columns("Food12")
            Me.columnFood13 = MyBase.Columns("Food13")
            Me.columnFood14 = MyBase.Columns("Food14")
            Me.columnFood15 = MyBase.Columns("Food15")
            Me.columnFood16 = MyBase.Columns("Food16")
            Me.columnCal1 = MyBase.Columns("Cal1")
            Me.columnCal2 = MyBase.Columns("Cal2")
            Me.columnCal3 = MyBase.Columns("Cal3")
            Me.columnCal4 = MyBase.Columns("Cal4")
            Me.columnCal5 = MyBase.Columns("Cal5")
            Me.columnCal6 = MyBase.Columns("Cal6")
            Me.columnCal7 = MyBase.Columns("Cal7")
            Me.columnCal8 = MyBase.Columns("Cal8")
            Me.columnCal9 = MyBase.Columns("Cal9")
            Me.columnCal10 = MyBase.Columns("Cal10")
            Me.columnCal11 = MyBase.Columns("Cal11")
            Me.columnCal12 = MyBase.Columns("Cal12")
            Me.columnCal13 = MyBase.Columns("Cal13")
            Me.columnCal14 = MyBase.Columns("Cal14")
            Me.columnCal15 = MyBase.Columns("Cal15")
            Me.columnCal16 = MyBase.Columns("Cal16")
            Me.columnCal17 = MyBase.Columns("Cal17")
            Me.columnCal18 = MyBase.Columns("Cal18")
            Me.columnCal19 = MyBase.Columns("Cal19")
            Me.columnCal20 = MyBase.Columns("Cal20")
            Me.columnCal21 = MyBase.Columns("Cal21")
            Me.columnCal22 = MyBase.Columns("Cal22")
            Me.columnCal23 = MyBase.Columns("Cal23")
            Me.columnCal24 = MyBase.Columns("Cal24")
            Me.columnFood17 = MyBase.Columns("Food17")
            Me.columnFood18 = MyBase.Columns("Food18")
            Me.columnFood19 = MyBase.Columns("Food19")
            Me.columnFood20 = MyBase.Columns("Food20")
            Me.columnFood21 = MyBase.Columns("Food21")
            Me.columnFood22 = MyBase.Columns("Food22")
            Me.columnFood23 = MyBase.Columns("Food23")
            Me.columnFood24 = MyBase.Columns("Food24")
            Me.columnAllowance = MyBase.Columns("Allowance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecNo = New Global.System.Data.DataColumn("RecNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNo)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnCaloriesConsumed = New Global.System.Data.DataColumn("CaloriesConsumed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaloriesConsumed)
            Me.columnCaloriesLeft = New Global.System.Data.DataColumn("CaloriesLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaloriesLeft)
            Me.columnFood1 = New Global.System.Data.DataColumn("Food1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood1)
            Me.columnFood2 = New Global.System.Data.DataColumn("Food2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood2)
            Me.columnFood3 = New Global.System.Data.DataColumn("Food3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood3)
            Me.columnFood4 = New Global.System.Data.DataColumn("Food4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood4)
            Me.columnFood5 = New Global.System.Data.DataColumn("Food5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood5)
            Me.columnFood6 = New Global.System.Data.DataColumn("Food6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood6)
            Me.columnFood7 = New Global.System.Data.DataColumn("Food7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood7)
            Me.columnFood8 = New Global.System.Data.DataColumn("Food8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood8)
            Me.columnFood9 = New Global.System.Data.DataColumn("Food9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood9)
            Me.columnFood10 = New Global.System.Data.DataColumn("Food10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood10)
            Me.columnFood11 = New Global.System.Data.DataColumn("Food11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood11)
            Me.columnFood12 = New Global.System.Data.DataColumn("Food12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood12)
            Me.columnFood13 = New Global.System.Data.DataColumn("Food13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood13)
            Me.columnFood14 = New Global.System.Data.DataColumn("Food14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood14)
            Me.columnFood15 = New Global.System.Data.DataColumn("Food15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood15)
            Me.columnFood16 = New Global.System.Data.DataColumn("Food16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood16)
            Me.columnCal1 = New Global.System.Data.DataColumn("Cal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal1)
            Me.columnCal2 = New Global.System.Data.DataColumn("Cal2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal2)
            Me.columnCal3 = New Global.System.Data.DataColumn("Cal3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal3)
            Me.columnCal4 = New Global.System.Data.DataColumn("Cal4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal4)
            Me.columnCal5 = New Global.System.Data.DataColumn("Cal5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal5)
            Me.columnCal6 = New Global.System.Data.DataColumn("Cal6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal6)
            Me.columnCal7 = New Global.System.Data.DataColumn("Cal7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal7)
            Me.columnCal8 = New Global.System.Data.DataColumn("Cal8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal8)
            Me.columnCal9 = New Global.System.Data.DataColumn("Cal9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal9)
            Me.columnCal10 = New Global.System.Data.DataColumn("Cal10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal10)
            Me.columnCal11 = New Global.System.Data.DataColumn("Cal11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal11)
            Me.columnCal12 = New Global.System.Data.DataColumn("Cal12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal12)
            Me.columnCal13 = New Global.System.Data.DataColumn("Cal13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal13)
            Me.columnCal14 = New Global.System.Data.DataColumn("Cal14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal14)
            Me.columnCal15 = New Global.System.Data.DataColumn("Cal15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal15)
            Me.columnCal16 = New Global.System.Data.DataColumn("Cal16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal16)
            Me.columnCal17 = New Global.System.Data.DataColumn("Cal17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal17)
            Me.columnCal18 = New Global.System.Data.DataColumn("Cal18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal18)
            Me.columnCal19 = New Global.System.Data.DataColumn("Cal19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal19)
            Me.columnCal20 = New Global.System.Data.DataColumn("Cal20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal20)
            Me.columnCal21 = New Global.System.Data.DataColumn("Cal21", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal21)
            Me.columnCal22 = New Global.System.Data.DataColumn("Cal22", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal22)
            Me.columnCal23 = New Global.System.Data.DataColumn("Cal23", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal23)
            Me.columnCal24 = New Global.System.Data.DataColumn("Cal24", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal24)
            Me.columnFood17 = New Global.System.Data.DataColumn("Food17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood17)
            Me.columnFood18 = New Global.System.Data.DataColumn("Food18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood18)
            Me.columnFood19 = New Global.System.Data.DataColumn("Food19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood19)
            Me.columnFood20 = New Global.System.Data.DataColumn("Food20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood20)
            Me.columnFood21 = New Global.System.Data.DataColumn("Food21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood21)
            Me.columnFood22 = New Global.System.Data.DataColumn("Food22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood22)
            Me.columnFood23 = New Global.System.Data.DataColumn("Food23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood23)
            Me.columnFood24 = New Global.System.Data.DataColumn("Food24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood24)
            Me.columnAllowance = New Global.System.Data.DataColumn("Allowance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowance)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecNo}, true))
            Me.columnRecNo.AutoIncrement = true
            Me.columnRecNo.AllowDBNull = false
            Me.columnRecNo.ReadOnly = true
            Me.columnRecNo.Unique = true
            Me.columnFood1.MaxLength = 2147483647
            Me.columnFood2.MaxLength = 2147483647
            Me.columnFood3.MaxLength = 2147483647
            Me.columnFood4.MaxLength = 2147483647
            Me.columnFood5.MaxLength = 2147483647
            Me.columnFood6.MaxLength = 2147483647
            Me.columnFood7.MaxLength = 2147483647
            Me.columnFood8.MaxLength = 2147483647
            Me.columnFood9.MaxLength = 2147483647
            Me.columnFood10.MaxLength = 2147483647
            Me.columnFood11.MaxLength = 2147483647
            Me.columnFood12.MaxLength = 2147483647
            Me.columnFood13.MaxLength = 2147483647
            Me.columnFood14.MaxLength = 2147483647
            Me.columnFood15.MaxLength = 2147483647
            Me.columnFood16.MaxLength = 2147483647
            Me.columnFood17.MaxLength = 2147483647
            Me.columnFood18.MaxLength = 2147483647
            Me.columnFood19.MaxLength = 2147483647
            Me.columnFood20.MaxLength = 2147483647
            Me.columnFood21.MaxLength = 2147483647
            Me.columnFood22.MaxLength = 2147483647
            Me.columnFood23.MaxLength = 2147483647
            Me.columnFood24.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFoodTableRow() As FoodTableRow
            Return CType(Me.NewRow,FoodTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoodTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoodTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoodTableRowChangedEvent) Is Nothing) Then
                RaiseEvent FoodTableRowChanged(Me, New FoodTableRowChangeEvent(CType(e.Row,FoodTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoodTableRowChangingEvent) Is Nothing) Then
                RaiseEvent FoodTableRowChanging(Me, New FoodTableRowChangeEvent(CType(e.Row,FoodTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoodTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoodTableRowDeleted(Me, New FoodTableRowChangeEvent(CType(e.Row,FoodTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoodTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoodTableRowDeleting(Me, New FoodTableRowChangeEvent(CType(e.Row,FoodTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFoodTableRow(ByVal row As FoodTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As FoodDataSet = New FoodDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "FoodTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class FoodTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoodTable As FoodTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoodTable = CType(Me.Table,FoodTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecNo() As Integer
            Get
                Return CType(Me(Me.tableFoodTable.RecNoColumn),Integer)
            End Get
            Set
                Me(Me.tableFoodTable.RecNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaloriesConsumed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.CaloriesConsumedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaloriesConsumed' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.CaloriesConsumedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaloriesLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.CaloriesLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaloriesLeft' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.CaloriesLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food1' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food2' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food3' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food4' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food5' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food6' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food7' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food8' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food9' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food10' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food11' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food12' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food13() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food13' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food14() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food14' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food15() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food15' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food16() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food16' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal1' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal2' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal3' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal4' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal5' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal6' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal7' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal8' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal9' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal10' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal11' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal12' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal13' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal14' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal15' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal16' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal17' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal18' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal19' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal20' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal21() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal21Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal21' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal22() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal22Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal22' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal23() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal23Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal23' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cal24() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Cal24Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal24' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Cal24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food17() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food17' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food18() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food18' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food19() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food19' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food20() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food20' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food21() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food21' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food22() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food22' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food23() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food23' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food24() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.Food24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Food24' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.Food24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allowance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoodTable.AllowanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowance' in table 'FoodTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoodTable.AllowanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableFoodTable.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableFoodTable.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaloriesConsumedNull() As Boolean
            Return Me.IsNull(Me.tableFoodTable.CaloriesConsumedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaloriesConsumedNull()
            Me(Me.tableFoodTable.CaloriesConsumedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaloriesLeftNull() As Boolean
            Return Me.IsNull(Me.tableFoodTable.CaloriesLeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaloriesLeftNull()
            Me(Me.tableFoodTable.CaloriesLeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood1Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood1Null()
            Me(Me.tableFoodTable.Food1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood2Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood2Null()
            Me(Me.tableFoodTable.Food2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood3Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood3Null()
            Me(Me.tableFoodTable.Food3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood4Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood4Null()
            Me(Me.tableFoodTable.Food4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood5Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood5Null()
            Me(Me.tableFoodTable.Food5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood6Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood6Null()
            Me(Me.tableFoodTable.Food6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood7Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood7Null()
            Me(Me.tableFoodTable.Food7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood8Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood8Null()
            Me(Me.tableFoodTable.Food8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood9Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood9Null()
            Me(Me.tableFoodTable.Food9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood10Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood10Null()
            Me(Me.tableFoodTable.Food10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood11Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood11Null()
            Me(Me.tableFoodTable.Food11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood12Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood12Null()
            Me(Me.tableFoodTable.Food12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood13Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood13Null()
            Me(Me.tableFoodTable.Food13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood14Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood14Null()
            Me(Me.tableFoodTable.Food14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood15Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood15Null()
            Me(Me.tableFoodTable.Food15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood16Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood16Null()
            Me(Me.tableFoodTable.Food16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal1Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal1Null()
            Me(Me.tableFoodTable.Cal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal2Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal2Null()
            Me(Me.tableFoodTable.Cal2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal3Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal3Null()
            Me(Me.tableFoodTable.Cal3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal4Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal4Null()
            Me(Me.tableFoodTable.Cal4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal5Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal5Null()
            Me(Me.tableFoodTable.Cal5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal6Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal6Null()
            Me(Me.tableFoodTable.Cal6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal7Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal7Null()
            Me(Me.tableFoodTable.Cal7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal8Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal8Null()
            Me(Me.tableFoodTable.Cal8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal9Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal9Null()
            Me(Me.tableFoodTable.Cal9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal10Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal10Null()
            Me(Me.tableFoodTable.Cal10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal11Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal11Null()
            Me(Me.tableFoodTable.Cal11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal12Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal12Null()
            Me(Me.tableFoodTable.Cal12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal13Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal13Null()
            Me(Me.tableFoodTable.Cal13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal14Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal14Null()
            Me(Me.tableFoodTable.Cal14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal15Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal15Null()
            Me(Me.tableFoodTable.Cal15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal16Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal16Null()
            Me(Me.tableFoodTable.Cal16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal17Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal17Null()
            Me(Me.tableFoodTable.Cal17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal18Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal18Null()
            Me(Me.tableFoodTable.Cal18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal19Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal19Null()
            Me(Me.tableFoodTable.Cal19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal20Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal20Null()
            Me(Me.tableFoodTable.Cal20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal21Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal21Null()
            Me(Me.tableFoodTable.Cal21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal22Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal22Null()
            Me(Me.tableFoodTable.Cal22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal23Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal23Null()
            Me(Me.tableFoodTable.Cal23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCal24Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Cal24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCal24Null()
            Me(Me.tableFoodTable.Cal24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood17Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood17Null()
            Me(Me.tableFoodTable.Food17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood18Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood18Null()
            Me(Me.tableFoodTable.Food18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood19Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood19Null()
            Me(Me.tableFoodTable.Food19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood20Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood20Null()
            Me(Me.tableFoodTable.Food20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood21Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood21Null()
            Me(Me.tableFoodTable.Food21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood22Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood22Null()
            Me(Me.tableFoodTable.Food22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood23Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood23Null()
            Me(Me.tableFoodTable.Food23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFood24Null() As Boolean
            Return Me.IsNull(Me.tableFoodTable.Food24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFood24Null()
            Me(Me.tableFoodTable.Food24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowanceNull() As Boolean
            Return Me.IsNull(Me.tableFoodTable.AllowanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowanceNull()
            Me(Me.tableFoodTable.AllowanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FoodTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FoodTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FoodTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FoodTableRow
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
