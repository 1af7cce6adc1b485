'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OffRoadDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class OffRoadDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblLogMountain As tblLogMountainDataTable
    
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
            If (Not (ds.Tables("tblLogMountain")) Is Nothing) Then
                MyBase.Tables.Add(New tblLogMountainDataTable(ds.Tables("tblLogMountain")))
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
    Public ReadOnly Property tblLogMountain() As tblLogMountainDataTable
        Get
            Return Me.tabletblLogMountain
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
        Dim cln As OffRoadDataSet = CType(MyBase.Clone,OffRoadDataSet)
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
            If (Not (ds.Tables("tblLogMountain")) Is Nothing) Then
                MyBase.Tables.Add(New tblLogMountainDataTable(ds.Tables("tblLogMountain")))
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
        Me.tabletblLogMountain = CType(MyBase.Tables("tblLogMountain"),tblLogMountainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLogMountain) Is Nothing) Then
                Me.tabletblLogMountain.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "OffRoadDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OffRoadDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblLogMountain = New tblLogMountainDataTable()
        MyBase.Tables.Add(Me.tabletblLogMountain)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLogMountain() As Boolean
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
        Dim ds As OffRoadDataSet = New OffRoadDataSet()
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
    
    Public Delegate Sub tblLogMountainRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLogMountainRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLogMountainDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLogMountainRow)
        
        Private columnRideDate As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnRideTime As Global.System.Data.DataColumn
        
        Private columnAvgSpeed As Global.System.Data.DataColumn
        
        Private columnPurpose As Global.System.Data.DataColumn
        
        Private columnTempurature As Global.System.Data.DataColumn
        
        Private columnWind As Global.System.Data.DataColumn
        
        Private columnWeather As Global.System.Data.DataColumn
        
        Private columnHealth As Global.System.Data.DataColumn
        
        Private columnEffort As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnRestHr As Global.System.Data.DataColumn
        
        Private columnTerrain As Global.System.Data.DataColumn
        
        Private columnClimb As Global.System.Data.DataColumn
        
        Private columnDescent As Global.System.Data.DataColumn
        
        Private columnAltitude As Global.System.Data.DataColumn
        
        Private columnPowerAvg As Global.System.Data.DataColumn
        
        Private columnPowerMax As Global.System.Data.DataColumn
        
        Private columnCadenceAvg As Global.System.Data.DataColumn
        
        Private columnCadenceMax As Global.System.Data.DataColumn
        
        Private columnhrAvg As Global.System.Data.DataColumn
        
        Private columnhrMax As Global.System.Data.DataColumn
        
        Private columnhr90 As Global.System.Data.DataColumn
        
        Private columnhr80 As Global.System.Data.DataColumn
        
        Private columnhrLT80 As Global.System.Data.DataColumn
        
        Private columnhr80Time As Global.System.Data.DataColumn
        
        Private columnhr90Time As Global.System.Data.DataColumn
        
        Private columnBike As Global.System.Data.DataColumn
        
        Private columnCalories As Global.System.Data.DataColumn
        
        Private columnRoute As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnKeyOrder As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLogMountain"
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
        Public ReadOnly Property RideDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRideDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RideTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRideTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvgSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurpose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempuratureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempurature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HealthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EffortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestHrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestHr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerrain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClimb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PowerAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPowerAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PowerMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPowerMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenceAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenceAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenceMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenceMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hrAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhrAvg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hrMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhrMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hr90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnhr90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hr80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnhr80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hrLT80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnhrLT80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hr80TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhr80Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hr90TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhr90Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BikeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBike
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeyOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyOrder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLogMountainRow
            Get
                Return CType(Me.Rows(index),tblLogMountainRow)
            End Get
        End Property
        
        Public Event tblLogMountainRowChanging As tblLogMountainRowChangeEventHandler
        
        Public Event tblLogMountainRowChanged As tblLogMountainRowChangeEventHandler
        
        Public Event tblLogMountainRowDeleting As tblLogMountainRowChangeEventHandler
        
        Public Event tblLogMountainRowDeleted As tblLogMountainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLogMountainRow(ByVal row As tblLogMountainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLogMountainRow( _
                    ByVal RideDate As Date,  _
                    ByVal Distance As Double,  _
                    ByVal RideTime As String,  _
                    ByVal AvgSpeed As Single,  _
                    ByVal Purpose As String,  _
                    ByVal Tempurature As Short,  _
                    ByVal Wind As String,  _
                    ByVal Weather As String,  _
                    ByVal Health As String,  _
                    ByVal Effort As String,  _
                    ByVal Weight As Double,  _
                    ByVal RestHr As Integer,  _
                    ByVal Terrain As String,  _
                    ByVal Climb As Integer,  _
                    ByVal Descent As Integer,  _
                    ByVal Altitude As Integer,  _
                    ByVal PowerAvg As Integer,  _
                    ByVal PowerMax As Integer,  _
                    ByVal CadenceAvg As Integer,  _
                    ByVal CadenceMax As Integer,  _
                    ByVal hrAvg As Integer,  _
                    ByVal hrMax As Integer,  _
                    ByVal hr90 As Double,  _
                    ByVal hr80 As Double,  _
                    ByVal hrLT80 As Double,  _
                    ByVal hr80Time As String,  _
                    ByVal hr90Time As String,  _
                    ByVal Bike As String,  _
                    ByVal Calories As Short,  _
                    ByVal Route As String,  _
                    ByVal Notes As String) As tblLogMountainRow
            Dim rowtblLogMountainRow As tblLogMountainRow = CType(Me.NewRow,tblLogMountainRow)
            Dim columnValuesArray() As Object = New Object() {RideDate, Distance, RideTime, AvgSpeed, Purpose, Tempurature, Wind, Weather, Health, Effort, Weight, RestHr, Terrain, Climb, Descent, Altitude, PowerAvg, PowerMax, CadenceAvg, CadenceMax, hrAvg, hrMax, hr90, hr80, hrLT80, hr80Time, hr90Time, Bike, Calories, Route, Notes, Nothing}
            rowtblLogMountainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLogMountainRow)
            Return rowtblLogMountainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLogMountainDataTable = CType(MyBase.Clone,tblLogMountainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLogMountainDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRideDate = MyBase.Columns("RideDate")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnRideTime = MyBase.Columns("RideTime")
            Me.columnAvgSpeed = MyBase.Columns("AvgSpeed")
            Me.columnPurpose = MyBase.Columns("Purpose")
            Me.columnTempurature = MyBase.Columns("Tempurature")
            Me.columnWind = MyBase.Columns("Wind")
            Me.columnWeather = MyBase.Columns("Weather")
            Me.columnHealth = MyBase.Columns("Health")
            Me.columnEffort = MyBase.Columns("Effort")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnRestHr = MyBase.Columns("RestHr")
            Me.columnTerrain = MyBase.Columns("Terrain")
            Me.columnClimb = MyBase.Columns("Climb")
            Me.columnDescent = MyBase.Columns("Descent")
            Me.columnAltitude = MyBase.Columns("Altitude")
            Me.columnPowerAvg = MyBase.Columns("PowerAvg")
            Me.columnPowerMax = MyBase.Columns("PowerMax")
            Me.columnCadenceAvg = MyBase.Columns("CadenceAvg")
            Me.columnCadenceMax = MyBase.Columns("CadenceMax")
            Me.columnhrAvg = MyBase.Columns("hrAvg")
            Me.columnhrMax = MyBase.Columns("hrMax")
            Me.columnhr90 = MyBase.Columns("hr90")
            Me.columnhr80 = MyBase.Columns("hr80")
            Me.columnhrLT80 = MyBase.Columns("hrLT80")
            Me.columnhr80Time = MyBase.Columns("hr80Time")
            Me.columnhr90Time = MyBase.Columns("hr90Time")
            Me.columnBike = MyBase.Columns("Bike")
            Me.columnCalories = MyBase.Columns("Calories")
            Me.columnRoute = MyBase.Columns("Route")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnKeyOrder = MyBase.Columns("KeyOrder")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRideDate = New Global.System.Data.DataColumn("RideDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRideDate)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnRideTime = New Global.System.Data.DataColumn("RideTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRideTime)
            Me.columnAvgSpeed = New Global.System.Data.DataColumn("AvgSpeed", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgSpeed)
            Me.columnPurpose = New Global.System.Data.DataColumn("Purpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurpose)
            Me.columnTempurature = New Global.System.Data.DataColumn("Tempurature", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempurature)
            Me.columnWind = New Global.System.Data.DataColumn("Wind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWind)
            Me.columnWeather = New Global.System.Data.DataColumn("Weather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeather)
            Me.columnHealth = New Global.System.Data.DataColumn("Health", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealth)
            Me.columnEffort = New Global.System.Data.DataColumn("Effort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffort)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnRestHr = New Global.System.Data.DataColumn("RestHr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestHr)
            Me.columnTerrain = New Global.System.Data.DataColumn("Terrain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerrain)
            Me.columnClimb = New Global.System.Data.DataColumn("Climb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClimb)
            Me.columnDescent = New Global.System.Data.DataColumn("Descent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescent)
            Me.columnAltitude = New Global.System.Data.DataColumn("Altitude", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltitude)
            Me.columnPowerAvg = New Global.System.Data.DataColumn("PowerAvg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerAvg)
            Me.columnPowerMax = New Global.System.Data.DataColumn("PowerMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerMax)
            Me.columnCadenceAvg = New Global.System.Data.DataColumn("CadenceAvg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenceAvg)
            Me.columnCadenceMax = New Global.System.Data.DataColumn("CadenceMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenceMax)
            Me.columnhrAvg = New Global.System.Data.DataColumn("hrAvg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhrAvg)
            Me.columnhrMax = New Global.System.Data.DataColumn("hrMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhrMax)
            Me.columnhr90 = New Global.System.Data.DataColumn("hr90", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhr90)
            Me.columnhr80 = New Global.System.Data.DataColumn("hr80", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhr80)
            Me.columnhrLT80 = New Global.System.Data.DataColumn("hrLT80", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhrLT80)
            Me.columnhr80Time = New Global.System.Data.DataColumn("hr80Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhr80Time)
            Me.columnhr90Time = New Global.System.Data.DataColumn("hr90Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhr90Time)
            Me.columnBike = New Global.System.Data.DataColumn("Bike", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBike)
            Me.columnCalories = New Global.System.Data.DataColumn("Calories", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalories)
            Me.columnRoute = New Global.System.Data.DataColumn("Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoute)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnKeyOrder = New Global.System.Data.DataColumn("KeyOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyOrder)
            Me.columnRideTime.MaxLength = 8
            Me.columnPurpose.MaxLength = 10
            Me.columnWind.MaxLength = 10
            Me.columnWeather.MaxLength = 50
            Me.columnHealth.MaxLength = 10
            Me.columnEffort.MaxLength = 10
            Me.columnTerrain.MaxLength = 10
            Me.columnhr80Time.MaxLength = 8
            Me.columnhr90Time.MaxLength = 8
            Me.columnBike.MaxLength = 50
            Me.columnRoute.MaxLength = 536870910
            Me.columnNotes.MaxLength = 536870910
            Me.columnKeyOrder.AutoIncrement = true
            Me.columnKeyOrder.AutoIncrementSeed = -1
            Me.columnKeyOrder.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLogMountainRow() As tblLogMountainRow
            Return CType(Me.NewRow,tblLogMountainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLogMountainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLogMountainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLogMountainRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLogMountainRowChanged(Me, New tblLogMountainRowChangeEvent(CType(e.Row,tblLogMountainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLogMountainRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLogMountainRowChanging(Me, New tblLogMountainRowChangeEvent(CType(e.Row,tblLogMountainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLogMountainRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLogMountainRowDeleted(Me, New tblLogMountainRowChangeEvent(CType(e.Row,tblLogMountainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLogMountainRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLogMountainRowDeleting(Me, New tblLogMountainRowChangeEvent(CType(e.Row,tblLogMountainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLogMountainRow(ByVal row As tblLogMountainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OffRoadDataSet = New OffRoadDataSet()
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
            attribute2.FixedValue = "tblLogMountainDataTable"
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
    Public Class tblLogMountainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLogMountain As tblLogMountainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLogMountain = CType(Me.Table,tblLogMountainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RideDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.RideDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RideDate' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.RideDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.DistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RideTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.RideTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RideTime' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.RideTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvgSpeed() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.AvgSpeedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgSpeed' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.AvgSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Purpose() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.PurposeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Purpose' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.PurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tempurature() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.TempuratureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tempurature' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.TempuratureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wind() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.WindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wind' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.WindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Health() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.HealthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Health' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.HealthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Effort() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.EffortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Effort' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.EffortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.WeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RestHr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.RestHrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RestHr' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.RestHrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terrain() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.TerrainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terrain' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.TerrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Climb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.ClimbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Climb' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.ClimbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.DescentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descent' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.DescentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altitude() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.AltitudeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altitude' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.AltitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PowerAvg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.PowerAvgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PowerAvg' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.PowerAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PowerMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.PowerMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PowerMax' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.PowerMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenceAvg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.CadenceAvgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenceAvg' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.CadenceAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenceMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.CadenceMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenceMax' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.CadenceMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hrAvg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hrAvgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hrAvg' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hrAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hrMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hrMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hrMax' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hrMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hr90() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hr90Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hr90' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hr90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hr80() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hr80Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hr80' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hr80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hrLT80() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hrLT80Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hrLT80' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hrLT80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hr80Time() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hr80TimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hr80Time' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hr80TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hr90Time() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.hr90TimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hr90Time' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.hr90TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bike() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.BikeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bike' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.BikeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calories() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.CaloriesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calories' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.CaloriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Route() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Route' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.RouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeyOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLogMountain.KeyOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyOrder' in table 'tblLogMountain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLogMountain.KeyOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRideDateNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.RideDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRideDateNull()
            Me(Me.tabletblLogMountain.RideDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tabletblLogMountain.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRideTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.RideTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRideTimeNull()
            Me(Me.tabletblLogMountain.RideTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvgSpeedNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.AvgSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvgSpeedNull()
            Me(Me.tabletblLogMountain.AvgSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurposeNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.PurposeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurposeNull()
            Me(Me.tabletblLogMountain.PurposeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempuratureNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.TempuratureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempuratureNull()
            Me(Me.tabletblLogMountain.TempuratureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWindNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.WindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWindNull()
            Me(Me.tabletblLogMountain.WindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tabletblLogMountain.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHealthNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.HealthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHealthNull()
            Me(Me.tabletblLogMountain.HealthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEffortNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.EffortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEffortNull()
            Me(Me.tabletblLogMountain.EffortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tabletblLogMountain.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestHrNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.RestHrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestHrNull()
            Me(Me.tabletblLogMountain.RestHrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerrainNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.TerrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerrainNull()
            Me(Me.tabletblLogMountain.TerrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClimbNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.ClimbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClimbNull()
            Me(Me.tabletblLogMountain.ClimbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescentNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.DescentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescentNull()
            Me(Me.tabletblLogMountain.DescentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltitudeNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.AltitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltitudeNull()
            Me(Me.tabletblLogMountain.AltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPowerAvgNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.PowerAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPowerAvgNull()
            Me(Me.tabletblLogMountain.PowerAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPowerMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.PowerMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPowerMaxNull()
            Me(Me.tabletblLogMountain.PowerMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenceAvgNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.CadenceAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenceAvgNull()
            Me(Me.tabletblLogMountain.CadenceAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenceMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.CadenceMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenceMaxNull()
            Me(Me.tabletblLogMountain.CadenceMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshrAvgNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hrAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethrAvgNull()
            Me(Me.tabletblLogMountain.hrAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshrMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hrMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethrMaxNull()
            Me(Me.tabletblLogMountain.hrMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishr90Null() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hr90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethr90Null()
            Me(Me.tabletblLogMountain.hr90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishr80Null() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hr80Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethr80Null()
            Me(Me.tabletblLogMountain.hr80Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshrLT80Null() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hrLT80Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethrLT80Null()
            Me(Me.tabletblLogMountain.hrLT80Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishr80TimeNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hr80TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethr80TimeNull()
            Me(Me.tabletblLogMountain.hr80TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishr90TimeNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.hr90TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethr90TimeNull()
            Me(Me.tabletblLogMountain.hr90TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikeNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.BikeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikeNull()
            Me(Me.tabletblLogMountain.BikeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaloriesNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.CaloriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaloriesNull()
            Me(Me.tabletblLogMountain.CaloriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRouteNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.RouteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRouteNull()
            Me(Me.tabletblLogMountain.RouteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tabletblLogMountain.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeyOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblLogMountain.KeyOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeyOrderNull()
            Me(Me.tabletblLogMountain.KeyOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLogMountainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLogMountainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLogMountainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLogMountainRow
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
