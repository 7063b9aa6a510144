Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTime As TimeDataTable
    
    Private tableworkers As workersDataTable
    
    Private tableMinutesPerDay As MinutesPerDayDataTable
    
    Private relationworkersTime As Global.System.Data.DataRelation
    
    Private relationworkers_MinutesPerDay As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Time")) Is Nothing) Then
                MyBase.Tables.Add(New TimeDataTable(ds.Tables("Time")))
            End If
            If (Not (ds.Tables("workers")) Is Nothing) Then
                MyBase.Tables.Add(New workersDataTable(ds.Tables("workers")))
            End If
            If (Not (ds.Tables("MinutesPerDay")) Is Nothing) Then
                MyBase.Tables.Add(New MinutesPerDayDataTable(ds.Tables("MinutesPerDay")))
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
    Public ReadOnly Property Time() As TimeDataTable
        Get
            Return Me.tableTime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property workers() As workersDataTable
        Get
            Return Me.tableworkers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MinutesPerDay() As MinutesPerDayDataTable
        Get
            Return Me.tableMinutesPerDay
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
        Dim cln As dbDataSet = CType(MyBase.Clone,dbDataSet)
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
            If (Not (ds.Tables("Time")) Is Nothing) Then
                MyBase.Tables.Add(New TimeDataTable(ds.Tables("Time")))
            End If
            If (Not (ds.Tables("workers")) Is Nothing) Then
                MyBase.Tables.Add(New workersDataTable(ds.Tables("workers")))
            End If
            If (Not (ds.Tables("MinutesPerDay")) Is Nothing) Then
                MyBase.Tables.Add(New MinutesPerDayDataTable(ds.Tables("MinutesPerDay")))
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
        Me.tableTime = CType(MyBase.Tables("Time"),TimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTime) Is Nothing) Then
                Me.tableTime.InitVars
            End If
        End If
        Me.tableworkers = CType(MyBase.Tables("workers"),workersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableworkers) Is Nothing) Then
                Me.tableworkers.InitVars
            End If
        End If
        Me.tableMinutesPerDay = CType(MyBase.Tables("MinutesPerDay"),MinutesPerDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinutesPerDay) Is Nothing) Then
                Me.tableMinutesPerDay.InitVars
            End If
        End If
        Me.relationworkersTime = Me.Relations("workersTime")
        Me.relationworkers_MinutesPerDay = Me.Relations("workers_MinutesPerDay")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTime = New TimeDataTable()
        MyBase.Tables.Add(Me.tableTime)
        Me.tableworkers = New workersDataTable()
        MyBase.Tables.Add(Me.tableworkers)
        Me.tableMinutesPerDay = New MinutesPerDayDataTable()
        MyBase.Tables.Add(Me.tableMinutesPerDay)
        Me.relationworkersTime = New Global.System.Data.DataRelation("workersTime", New Global.System.Data.DataColumn() {Me.tableworkers.WorkerIDColumn}, New Global.System.Data.DataColumn() {Me.tableTime.WorkerIDColumn}, false)
        Me.Relations.Add(Me.relationworkersTime)
        Me.relationworkers_MinutesPerDay = New Global.System.Data.DataRelation("workers_MinutesPerDay", New Global.System.Data.DataColumn() {Me.tableworkers.WorkerIDColumn}, New Global.System.Data.DataColumn() {Me.tableMinutesPerDay.WorkerIDColumn}, false)
        Me.Relations.Add(Me.relationworkers_MinutesPerDay)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeworkers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMinutesPerDay() As Boolean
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
        Dim ds As dbDataSet = New dbDataSet()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub TimeRowChangeEventHandler(ByVal sender As Object, ByVal e As TimeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub workersRowChangeEventHandler(ByVal sender As Object, ByVal e As workersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MinutesPerDayRowChangeEventHandler(ByVal sender As Object, ByVal e As MinutesPerDayRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TimeRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnWorkerID As Global.System.Data.DataColumn
        
        Private columnEnterTime As Global.System.Data.DataColumn
        
        Private columnExitTime As Global.System.Data.DataColumn
        
        Private columnTheDate As Global.System.Data.DataColumn
        
        Private columnAction As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Time"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnterTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnterTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExitTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExitTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TheDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTheDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAction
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TimeRow
            Get
                Return CType(Me.Rows(index),TimeRow)
            End Get
        End Property
        
        Public Event TimeRowChanging As TimeRowChangeEventHandler
        
        Public Event TimeRowChanged As TimeRowChangeEventHandler
        
        Public Event TimeRowDeleting As TimeRowChangeEventHandler
        
        Public Event TimeRowDeleted As TimeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTimeRow(ByVal row As TimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTimeRow(ByVal parentworkersRowByworkersTime As workersRow, ByVal EnterTime As Date, ByVal ExitTime As Date, ByVal TheDate As Date, ByVal Action As String) As TimeRow
            Dim rowTimeRow As TimeRow = CType(Me.NewRow,TimeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, EnterTime, ExitTime, TheDate, Action}
            If (Not (parentworkersRowByworkersTime) Is Nothing) Then
                columnValuesArray(1) = parentworkersRowByworkersTime(0)
            End If
            rowTimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTimeRow)
            Return rowTimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TimeRow
            Return CType(Me.Rows.Find(New Object() {ID}),TimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TimeDataTable = CType(MyBase.Clone,TimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnWorkerID = Me.Columns("WorkerID")
            Me.columnEnterTime = Me.Columns("EnterTime")
            Me.columnExitTime = Me.Columns("ExitTime")
            Me.columnTheDate = Me.Columns("TheDate")
            Me.columnAction = Me.Columns("Action")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnWorkerID = New Global.System.Data.DataColumn("WorkerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkerID)
            Me.columnEnterTime = New Global.System.Data.DataColumn("EnterTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnterTime)
            Me.columnExitTime = New Global.System.Data.DataColumn("ExitTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExitTime)
            Me.columnTheDate = New Global.System.Data.DataColumn("TheDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheDate)
            Me.columnAction = New Global.System.Data.DataColumn("Action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAction)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAction.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTimeRow() As TimeRow
            Return CType(Me.NewRow,TimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TimeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TimeRowChangedEvent) Is Nothing) Then
                RaiseEvent TimeRowChanged(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TimeRowChangingEvent) Is Nothing) Then
                RaiseEvent TimeRowChanging(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TimeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TimeRowDeleted(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TimeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TimeRowDeleting(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTimeRow(ByVal row As TimeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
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
            attribute2.FixedValue = "TimeDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class workersDataTable
        Inherits Global.System.Data.TypedTableBase(Of workersRow)
        
        Private columnWorkerID As Global.System.Data.DataColumn
        
        Private columnWorkerName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "workers"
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
        Public ReadOnly Property WorkerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkerName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As workersRow
            Get
                Return CType(Me.Rows(index),workersRow)
            End Get
        End Property
        
        Public Event workersRowChanging As workersRowChangeEventHandler
        
        Public Event workersRowChanged As workersRowChangeEventHandler
        
        Public Event workersRowDeleting As workersRowChangeEventHandler
        
        Public Event workersRowDeleted As workersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddworkersRow(ByVal row As workersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddworkersRow(ByVal WorkerID As Integer, ByVal WorkerName As String) As workersRow
            Dim rowworkersRow As workersRow = CType(Me.NewRow,workersRow)
            Dim columnValuesArray() As Object = New Object() {WorkerID, WorkerName}
            rowworkersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowworkersRow)
            Return rowworkersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWorkerID(ByVal WorkerID As Integer) As workersRow
            Return CType(Me.Rows.Find(New Object() {WorkerID}),workersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As workersDataTable = CType(MyBase.Clone,workersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New workersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWorkerID = Me.Columns("WorkerID")
            Me.columnWorkerName = Me.Columns("WorkerName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWorkerID = New Global.System.Data.DataColumn("WorkerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkerID)
            Me.columnWorkerName = New Global.System.Data.DataColumn("WorkerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkerName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWorkerID}, true))
            Me.columnWorkerID.AllowDBNull = false
            Me.columnWorkerID.Unique = true
            Me.columnWorkerName.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewworkersRow() As workersRow
            Return CType(Me.NewRow,workersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New workersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(workersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.workersRowChangedEvent) Is Nothing) Then
                RaiseEvent workersRowChanged(Me, New workersRowChangeEvent(CType(e.Row,workersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.workersRowChangingEvent) Is Nothing) Then
                RaiseEvent workersRowChanging(Me, New workersRowChangeEvent(CType(e.Row,workersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.workersRowDeletedEvent) Is Nothing) Then
                RaiseEvent workersRowDeleted(Me, New workersRowChangeEvent(CType(e.Row,workersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.workersRowDeletingEvent) Is Nothing) Then
                RaiseEvent workersRowDeleting(Me, New workersRowChangeEvent(CType(e.Row,workersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveworkersRow(ByVal row As workersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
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
            attribute2.FixedValue = "workersDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MinutesPerDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of MinutesPerDayRow)
        
        Private columnWorkerID As Global.System.Data.DataColumn
        
        Private columnTheDate As Global.System.Data.DataColumn
        
        Private columnMinutesPerDay As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MinutesPerDay"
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
        Public ReadOnly Property WorkerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TheDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTheDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinutesPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutesPerDay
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MinutesPerDayRow
            Get
                Return CType(Me.Rows(index),MinutesPerDayRow)
            End Get
        End Property
        
        Public Event MinutesPerDayRowChanging As MinutesPerDayRowChangeEventHandler
        
        Public Event MinutesPerDayRowChanged As MinutesPerDayRowChangeEventHandler
        
        Public Event MinutesPerDayRowDeleting As MinutesPerDayRowChangeEventHandler
        
        Public Event MinutesPerDayRowDeleted As MinutesPerDayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMinutesPerDayRow(ByVal row As MinutesPerDayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMinutesPerDayRow(ByVal parentworkersRowByworkers_MinutesPerDay As workersRow, ByVal TheDate As Date, ByVal MinutesPerDay As Double) As MinutesPerDayRow
            Dim rowMinutesPerDayRow As MinutesPerDayRow = CType(Me.NewRow,MinutesPerDayRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TheDate, MinutesPerDay}
            If (Not (parentworkersRowByworkers_MinutesPerDay) Is Nothing) Then
                columnValuesArray(0) = parentworkersRowByworkers_MinutesPerDay(0)
            End If
            rowMinutesPerDayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMinutesPerDayRow)
            Return rowMinutesPerDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MinutesPerDayDataTable = CType(MyBase.Clone,MinutesPerDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MinutesPerDayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWorkerID = Me.Columns("WorkerID")
            Me.columnTheDate = Me.Columns("TheDate")
            Me.columnMinutesPerDay = Me.Columns("MinutesPerDay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWorkerID = New Global.System.Data.DataColumn("WorkerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkerID)
            Me.columnTheDate = New Global.System.Data.DataColumn("TheDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheDate)
            Me.columnMinutesPerDay = New Global.System.Data.DataColumn("MinutesPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinutesPerDay)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMinutesPerDayRow() As MinutesPerDayRow
            Return CType(Me.NewRow,MinutesPerDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MinutesPerDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MinutesPerDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MinutesPerDayRowChangedEvent) Is Nothing) Then
                RaiseEvent MinutesPerDayRowChanged(Me, New MinutesPerDayRowChangeEvent(CType(e.Row,MinutesPerDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MinutesPerDayRowChangingEvent) Is Nothing) Then
                RaiseEvent MinutesPerDayRowChanging(Me, New MinutesPerDayRowChangeEvent(CType(e.Row,MinutesPerDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MinutesPerDayRowDeletedEvent) Is Nothing) Then
                RaiseEvent MinutesPerDayRowDeleted(Me, New MinutesPerDayRowChangeEvent(CType(e.Row,MinutesPerDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MinutesPerDayRowDeletingEvent) Is Nothing) Then
                RaiseEvent MinutesPerDayRowDeleting(Me, New MinutesPerDayRowChangeEvent(CType(e.Row,MinutesPerDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMinutesPerDayRow(ByVal row As MinutesPerDayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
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
            attribute2.FixedValue = "MinutesPerDayDataTable"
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
    Partial Public Class TimeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTime As TimeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTime = CType(Me.Table,TimeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTime.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTime.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTime.WorkerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkerID' in table 'Time' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime.WorkerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnterTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTime.EnterTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnterTime' in table 'Time' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime.EnterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExitTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTime.ExitTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExitTime' in table 'Time' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime.ExitTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TheDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTime.TheDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TheDate' in table 'Time' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime.TheDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Action() As String
            Get
                Try 
                    Return CType(Me(Me.tableTime.ActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Action' in table 'Time' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTime.ActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property workersRow() As workersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("workersTime")),workersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("workersTime"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkerIDNull() As Boolean
            Return Me.IsNull(Me.tableTime.WorkerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkerIDNull()
            Me(Me.tableTime.WorkerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnterTimeNull() As Boolean
            Return Me.IsNull(Me.tableTime.EnterTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnterTimeNull()
            Me(Me.tableTime.EnterTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExitTimeNull() As Boolean
            Return Me.IsNull(Me.tableTime.ExitTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExitTimeNull()
            Me(Me.tableTime.ExitTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTheDateNull() As Boolean
            Return Me.IsNull(Me.tableTime.TheDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTheDateNull()
            Me(Me.tableTime.TheDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActionNull() As Boolean
            Return Me.IsNull(Me.tableTime.ActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActionNull()
            Me(Me.tableTime.ActionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class workersRow
        Inherits Global.System.Data.DataRow
        
        Private tableworkers As workersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableworkers = CType(Me.Table,workersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkerID() As Integer
            Get
                Return CType(Me(Me.tableworkers.WorkerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableworkers.WorkerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableworkers.WorkerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkerName' in table 'workers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkers.WorkerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkerNameNull() As Boolean
            Return Me.IsNull(Me.tableworkers.WorkerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkerNameNull()
            Me(Me.tableworkers.WorkerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTimeRows() As TimeRow()
            If (Me.Table.ChildRelations("workersTime") Is Nothing) Then
                Return New TimeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("workersTime")),TimeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMinutesPerDayRows() As MinutesPerDayRow()
            If (Me.Table.ChildRelations("workers_MinutesPerDay") Is Nothing) Then
                Return New MinutesPerDayRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("workers_MinutesPerDay")),MinutesPerDayRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MinutesPerDayRow
        Inherits Global.System.Data.DataRow
        
        Private tableMinutesPerDay As MinutesPerDayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMinutesPerDay = CType(Me.Table,MinutesPerDayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMinutesPerDay.WorkerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkerID' in table 'MinutesPerDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMinutesPerDay.WorkerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TheDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMinutesPerDay.TheDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TheDate' in table 'MinutesPerDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMinutesPerDay.TheDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinutesPerDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMinutesPerDay.MinutesPerDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinutesPerDay' in table 'MinutesPerDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMinutesPerDay.MinutesPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property workersRow() As workersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("workers_MinutesPerDay")),workersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("workers_MinutesPerDay"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkerIDNull() As Boolean
            Return Me.IsNull(Me.tableMinutesPerDay.WorkerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkerIDNull()
            Me(Me.tableMinutesPerDay.WorkerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTheDateNull() As Boolean
            Return Me.IsNull(Me.tableMinutesPerDay.TheDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTheDateNull()
            Me(Me.tableMinutesPerDay.TheDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinutesPerDayNull() As Boolean
            Return Me.IsNull(Me.tableMinutesPerDay.MinutesPerDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinutesPerDayNull()
            Me(Me.tableMinutesPerDay.MinutesPerDayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TimeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TimeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TimeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TimeRow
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
    Public Class workersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As workersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As workersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As workersRow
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
    Public Class MinutesPerDayRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MinutesPerDayRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MinutesPerDayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MinutesPerDayRow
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

Namespace dbDataSetTableAdapters
    
    '''<summary>
    '''What the table adapters below share: SQLite, through Mono.Data.Sqlite, stands in for the Access
    '''engine, on the connection that the dbConnectionString setting names; ? parameters bind by position.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Protected ReadOnly Adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private ReadOnly Connection As Global.Mono.Data.Sqlite.SqliteConnection = New Global.Mono.Data.Sqlite.SqliteConnection(Global.WindowsApplication19.My.MySettings.Default.dbConnectionString)
        
        Public Property ClearBeforeFill() As Boolean = true
        
        '''<summary>
        '''A command for Adapter to write rows with: each name is the column whose value fills the ? at its
        '''place, from the row's Original version where the name begins with Original_.
        '''</summary>
        Protected Function NewCommand(ByVal commandText As String, ByVal ParamArray sourceColumns() As String) As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = New Global.Mono.Data.Sqlite.SqliteCommand(commandText, Me.Connection)
            For Each sourceColumn As String In sourceColumns
                Dim parameter As Global.Mono.Data.Sqlite.SqliteParameter = New Global.Mono.Data.Sqlite.SqliteParameter
                parameter.SourceColumn = sourceColumn.Replace("Original_", "")
                If sourceColumn.StartsWith("Original_") Then
                    parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
                End If
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function
        
        '''<summary>
        '''Sets the command's parameters to values, in order, adding those it lacks; Nothing goes to the database as NULL.
        '''</summary>
        Protected Shared Function WithValues(ByVal command As Global.Mono.Data.Sqlite.SqliteCommand, ByVal ParamArray values() As Object) As Global.Mono.Data.Sqlite.SqliteCommand
            For i As Integer = 0 To values.Length - 1
                If (command.Parameters.Count = i) Then
                    command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter)
                End If
                command.Parameters(i).Value = If(values(i), Global.System.DBNull.Value)
            Next
            Return command
        End Function
        
        Protected Function FillWith(ByVal dataTable As Global.System.Data.DataTable, ByVal commandText As String, ByVal ParamArray values() As Object) As Integer
            Me.Adapter.SelectCommand = WithValues(Me.NewCommand(commandText), values)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Protected Function Execute(ByVal command As Global.Mono.Data.Sqlite.SqliteCommand) As Integer
            Me.Connection.Open
            Try 
                Return command.ExecuteNonQuery
            Finally
                Me.Connection.Close
            End Try
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class workersTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            MyBase.New
            Me.Adapter.InsertCommand = Me.NewCommand("INSERT INTO workers (WorkerID, WorkerName) VALUES (?, ?)", "WorkerID", "WorkerName")
            Me.Adapter.UpdateCommand = Me.NewCommand("UPDATE workers SET WorkerID = ?, WorkerName = ? WHERE (WorkerID = ?)", "WorkerID", "WorkerName", "Original_WorkerID")
            Me.Adapter.DeleteCommand = Me.NewCommand("DELETE FROM workers WHERE (WorkerID = ?)", "Original_WorkerID")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dbDataSet.workersDataTable) As Integer
            Return Me.FillWith(dataTable, "SELECT WorkerID, WorkerName FROM workers")
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As dbDataSet.workersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TimeTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            MyBase.New
            Me.Adapter.InsertCommand = Me.NewCommand("INSERT INTO [Time] (WorkerID, EnterTime, ExitTime, TheDate, Action) VALUES (?, ?, ?, ?, ?)", "WorkerID", "EnterTime", "ExitTime", "TheDate", "Action")
            Me.Adapter.UpdateCommand = Me.NewCommand("UPDATE [Time] SET WorkerID = ?, EnterTime = ?, ExitTime = ?, TheDate = ?, Action = ? WHERE (ID = ?)", "WorkerID", "EnterTime", "ExitTime", "TheDate", "Action", "Original_ID")
            Me.Adapter.DeleteCommand = Me.NewCommand("DELETE FROM [Time] WHERE (ID = ?)", "Original_ID")
        End Sub
        
        '''<summary>
        '''The worker's entries that have no ExitTime yet.
        '''</summary>
        Public Overloads Overridable Function GetDataByWorkerID(ByVal WorkerID As Global.System.Nullable(Of Integer)) As dbDataSet.TimeDataTable
            Dim dataTable As dbDataSet.TimeDataTable = New dbDataSet.TimeDataTable
            Me.FillWith(dataTable, "SELECT ID, WorkerID, EnterTime, ExitTime, TheDate, Action FROM [Time] WHERE (WorkerID = ?) AND (ExitTime IS NULL)", WorkerID)
            Return dataTable
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As dbDataSet.TimeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Insert(ByVal WorkerID As Global.System.Nullable(Of Integer), ByVal EnterTime As Global.System.Nullable(Of Date), ByVal ExitTime As Global.System.Nullable(Of Date), ByVal TheDate As Global.System.Nullable(Of Date), ByVal Action As String) As Integer
            Return Me.Execute(WithValues(Me.Adapter.InsertCommand, WorkerID, EnterTime, ExitTime, TheDate, Action))
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MinutesPerDayTableAdapter
        Inherits SqliteTableAdapter
        
        Public Overloads Overridable Function FillByWorkerID(ByVal dataTable As dbDataSet.MinutesPerDayDataTable, ByVal WorkerID As Global.System.Nullable(Of Integer)) As Integer
            Return Me.FillWith(dataTable, "SELECT WorkerID, TheDate, MinutesPerDay FROM MinutesPerDay WHERE (WorkerID = ?)", WorkerID)
        End Function
    End Class
    
    '''<summary>
    '''Writes a dbDataSet's pending changes through the table adapters: workers first, then Time.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property workersTableAdapter() As workersTableAdapter
        
        Public Property TimeTableAdapter() As TimeTableAdapter
        
        Public Overridable Function UpdateAll(ByVal dataSet As dbDataSet) As Integer
            Return Me.workersTableAdapter.Update(dataSet.workers) + Me.TimeTableAdapter.Update(dataSet.Time)
        End Function
    End Class
End Namespace
