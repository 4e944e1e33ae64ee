Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DalvaRaDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DalvaRaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableArmes As ArmesDataTable
    
    Private tableCreature As CreatureDataTable
    
    Private tableTypeCreature As TypeCreatureDataTable
    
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
            If (Not (ds.Tables("Armes")) Is Nothing) Then
                MyBase.Tables.Add(New ArmesDataTable(ds.Tables("Armes")))
            End If
            If (Not (ds.Tables("Creature")) Is Nothing) Then
                MyBase.Tables.Add(New CreatureDataTable(ds.Tables("Creature")))
            End If
            If (Not (ds.Tables("TypeCreature")) Is Nothing) Then
                MyBase.Tables.Add(New TypeCreatureDataTable(ds.Tables("TypeCreature")))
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
    Public ReadOnly Property Armes() As ArmesDataTable
        Get
            Return Me.tableArmes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Creature() As CreatureDataTable
        Get
            Return Me.tableCreature
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypeCreature() As TypeCreatureDataTable
        Get
            Return Me.tableTypeCreature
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
        Dim cln As DalvaRaDataSet = CType(MyBase.Clone,DalvaRaDataSet)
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
            If (Not (ds.Tables("Armes")) Is Nothing) Then
                MyBase.Tables.Add(New ArmesDataTable(ds.Tables("Armes")))
            End If
            If (Not (ds.Tables("Creature")) Is Nothing) Then
                MyBase.Tables.Add(New CreatureDataTable(ds.Tables("Creature")))
            End If
            If (Not (ds.Tables("TypeCreature")) Is Nothing) Then
                MyBase.Tables.Add(New TypeCreatureDataTable(ds.Tables("TypeCreature")))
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
        Me.tableArmes = CType(MyBase.Tables("Armes"),ArmesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArmes) Is Nothing) Then
                Me.tableArmes.InitVars
            End If
        End If
        Me.tableCreature = CType(MyBase.Tables("Creature"),CreatureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreature) Is Nothing) Then
                Me.tableCreature.InitVars
            End If
        End If
        Me.tableTypeCreature = CType(MyBase.Tables("TypeCreature"),TypeCreatureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeCreature) Is Nothing) Then
                Me.tableTypeCreature.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DalvaRaDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DalvaRaDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArmes = New ArmesDataTable()
        MyBase.Tables.Add(Me.tableArmes)
        Me.tableCreature = New CreatureDataTable()
        MyBase.Tables.Add(Me.tableCreature)
        Me.tableTypeCreature = New TypeCreatureDataTable()
        MyBase.Tables.Add(Me.tableTypeCreature)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArmes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCreature() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTypeCreature() As Boolean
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
        Dim ds As DalvaRaDataSet = New DalvaRaDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ArmesRowChangeEventHandler(ByVal sender As Object, ByVal e As ArmesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CreatureRowChangeEventHandler(ByVal sender As Object, ByVal e As CreatureRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub TypeCreatureRowChangeEventHandler(ByVal sender As Object, ByVal e As TypeCreatureRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArmesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDArme As Global.System.Data.DataColumn
        
        Private columnDateCreationArme As Global.System.Data.DataColumn
        
        Private columnDateModificationArme As Global.System.Data.DataColumn
        
        Private columnLibelleArme As Global.System.Data.DataColumn
        
        Private columnTypeArme As Global.System.Data.DataColumn
        
        Private columnPointsImpactArme As Global.System.Data.DataColumn
        
        Private columnPoidsArme As Global.System.Data.DataColumn
        
        Private columnAttaqueArme As Global.System.Data.DataColumn
        
        Private columnParadeArme As Global.System.Data.DataColumn
        
        Private columnRuptureArme As Global.System.Data.DataColumn
        
        Private columnPrixArme As Global.System.Data.DataColumn
        
        Private columnDescriptionArme As Global.System.Data.DataColumn
        
        Private columnImageArme As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Armes"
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
        Public ReadOnly Property IDArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreationArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreationArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateModificationArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateModificationArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelleArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointsImpactArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointsImpactArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoidsArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoidsArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttaqueArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttaqueArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParadeArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParadeArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RuptureArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuptureArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrixArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrixArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptionArme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageArmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageArme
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArmesRow
            Get
                Return CType(Me.Rows(index),ArmesRow)
            End Get
        End Property
        
        Public Event ArmesRowChanging As ArmesRowChangeEventHandler
        
        Public Event ArmesRowChanged As ArmesRowChangeEventHandler
        
        Public Event ArmesRowDeleting As ArmesRowChangeEventHandler
        
        Public Event ArmesRowDeleted As ArmesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArmesRow(ByVal row As ArmesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArmesRow(ByVal DateCreationArme As Date, ByVal DateModificationArme As Date, ByVal LibelleArme As String, ByVal TypeArme As Integer, ByVal PointsImpactArme As String, ByVal PoidsArme As Integer, ByVal AttaqueArme As Integer, ByVal ParadeArme As Integer, ByVal RuptureArme As Integer, ByVal PrixArme As Single, ByVal DescriptionArme As String, ByVal ImageArme As String) As ArmesRow
            Dim rowArmesRow As ArmesRow = CType(Me.NewRow,ArmesRow)
            rowArmesRow.ItemArray = New Object() {Nothing, DateCreationArme, DateModificationArme, LibelleArme, TypeArme, PointsImpactArme, PoidsArme, AttaqueArme, ParadeArme, RuptureArme, PrixArme, DescriptionArme, ImageArme}
            Me.Rows.Add(rowArmesRow)
            Return rowArmesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDArme(ByVal IDArme As Integer) As ArmesRow
            Return CType(Me.Rows.Find(New Object() {IDArme}),ArmesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArmesDataTable = CType(MyBase.Clone,ArmesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArmesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDArme = MyBase.Columns("IDArme")
            Me.columnDateCreationArme = MyBase.Columns("DateCreationArme")
            Me.columnDateModificationArme = MyBase.Columns("DateModificationArme")
            Me.columnLibelleArme = MyBase.Columns("LibelleArme")
            Me.columnTypeArme = MyBase.Columns("TypeArme")
            Me.columnPointsImpactArme = MyBase.Columns("PointsImpactArme")
            Me.columnPoidsArme = MyBase.Columns("PoidsArme")
            Me.columnAttaqueArme = MyBase.Columns("AttaqueArme")
            Me.columnParadeArme = MyBase.Columns("ParadeArme")
            Me.columnRuptureArme = MyBase.Columns("RuptureArme")
            Me.columnPrixArme = MyBase.Columns("PrixArme")
            Me.columnDescriptionArme = MyBase.Columns("DescriptionArme")
            Me.columnImageArme = MyBase.Columns("ImageArme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDArme = New Global.System.Data.DataColumn("IDArme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDArme)
            Me.columnDateCreationArme = New Global.System.Data.DataColumn("DateCreationArme", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreationArme)
            Me.columnDateModificationArme = New Global.System.Data.DataColumn("DateModificationArme", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateModificationArme)
            Me.columnLibelleArme = New Global.System.Data.DataColumn("LibelleArme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelleArme)
            Me.columnTypeArme = New Global.System.Data.DataColumn("TypeArme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeArme)
            Me.columnPointsImpactArme = New Global.System.Data.DataColumn("PointsImpactArme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointsImpactArme)
            Me.columnPoidsArme = New Global.System.Data.DataColumn("PoidsArme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoidsArme)
            Me.columnAttaqueArme = New Global.System.Data.DataColumn("AttaqueArme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttaqueArme)
            Me.columnParadeArme = New Global.System.Data.DataColumn("ParadeArme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParadeArme)
            Me.columnRuptureArme = New Global.System.Data.DataColumn("RuptureArme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuptureArme)
            Me.columnPrixArme = New Global.System.Data.DataColumn("PrixArme", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrixArme)
            Me.columnDescriptionArme = New Global.System.Data.DataColumn("DescriptionArme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptionArme)
            Me.columnImageArme = New Global.System.Data.DataColumn("ImageArme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageArme)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDArme}, true))
            Me.columnIDArme.AutoIncrement = true
            Me.columnIDArme.AllowDBNull = false
            Me.columnIDArme.Unique = true
            Me.columnLibelleArme.MaxLength = 255
            Me.columnPointsImpactArme.MaxLength = 255
            Me.columnDescriptionArme.MaxLength = 255
            Me.columnImageArme.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArmesRow() As ArmesRow
            Return CType(Me.NewRow,ArmesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArmesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArmesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArmesRowChangedEvent) Is Nothing) Then
                RaiseEvent ArmesRowChanged(Me, New ArmesRowChangeEvent(CType(e.Row,ArmesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArmesRowChangingEvent) Is Nothing) Then
                RaiseEvent ArmesRowChanging(Me, New ArmesRowChangeEvent(CType(e.Row,ArmesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArmesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArmesRowDeleted(Me, New ArmesRowChangeEvent(CType(e.Row,ArmesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArmesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArmesRowDeleting(Me, New ArmesRowChangeEvent(CType(e.Row,ArmesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArmesRow(ByVal row As ArmesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DalvaRaDataSet = New DalvaRaDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "ArmesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CreatureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDCreature As Global.System.Data.DataColumn
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnSexe As Global.System.Data.DataColumn
        
        Private columnIDTypeCreature As Global.System.Data.DataColumn
        
        Private columnCourage As Global.System.Data.DataColumn
        
        Private columnIntelligence As Global.System.Data.DataColumn
        
        Private columnCharisme As Global.System.Data.DataColumn
        
        Private columnAdresse As Global.System.Data.DataColumn
        
        Private columnForce As Global.System.Data.DataColumn
        
        Private columnEnergieVitale As Global.System.Data.DataColumn
        
        Private columnEnergieAstrale As Global.System.Data.DataColumn
        
        Private columnKarma As Global.System.Data.DataColumn
        
        Private columnPointsAventure As Global.System.Data.DataColumn
        
        Private columnFortune As Global.System.Data.DataColumn
        
        Private columnAttaque As Global.System.Data.DataColumn
        
        Private columnParade As Global.System.Data.DataColumn
        
        Private columnPoidsPortable As Global.System.Data.DataColumn
        
        Private columnNiveau As Global.System.Data.DataColumn
        
        Private columnPortraitBlason As Global.System.Data.DataColumn
        
        Private columnVitesse As Global.System.Data.DataColumn
        
        Private columnEndurance As Global.System.Data.DataColumn
        
        Private columnClasseMonstre As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Creature"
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
        Public ReadOnly Property IDCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDTypeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTypeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CourageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntelligenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntelligence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CharismeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharisme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnergieVitaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergieVitale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnergieAstraleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergieAstrale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KarmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointsAventureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointsAventure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FortuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFortune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttaqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttaque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoidsPortableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoidsPortable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NiveauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortraitBlasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortraitBlason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VitesseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitesse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnduranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClasseMonstreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseMonstre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CreatureRow
            Get
                Return CType(Me.Rows(index),CreatureRow)
            End Get
        End Property
        
        Public Event CreatureRowChanging As CreatureRowChangeEventHandler
        
        Public Event CreatureRowChanged As CreatureRowChangeEventHandler
        
        Public Event CreatureRowDeleting As CreatureRowChangeEventHandler
        
        Public Event CreatureRowDeleted As CreatureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCreatureRow(ByVal row As CreatureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCreatureRow(ByVal Nom As String, ByVal Sexe As String, ByVal IDTypeCreature As Integer, ByVal Courage As Integer, ByVal Intelligence As Integer, ByVal Charisme As Integer, ByVal Adresse As Integer, ByVal Force As Integer, ByVal EnergieVitale As Integer, ByVal EnergieAstrale As Integer, ByVal Karma As Integer, ByVal PointsAventure As Integer, ByVal Fortune As Integer, ByVal Attaque As Integer, ByVal Parade As Integer, ByVal PoidsPortable As Integer, ByVal Niveau As Integer, ByVal PortraitBlason As String, ByVal Vitesse As Integer, ByVal Endurance As Integer, ByVal ClasseMonstre As Integer, ByVal Description As String) As CreatureRow
            Dim rowCreatureRow As CreatureRow = CType(Me.NewRow,CreatureRow)
            rowCreatureRow.ItemArray = New Object() {Nothing, Nom, Sexe, IDTypeCreature, Courage, Intelligence, Charisme, Adresse, Force, EnergieVitale, EnergieAstrale, Karma, PointsAventure, Fortune, Attaque, Parade, PoidsPortable, Niveau, PortraitBlason, Vitesse, Endurance, ClasseMonstre, Description}
            Me.Rows.Add(rowCreatureRow)
            Return rowCreatureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDCreature(ByVal IDCreature As Integer) As CreatureRow
            Return CType(Me.Rows.Find(New Object() {IDCreature}),CreatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CreatureDataTable = CType(MyBase.Clone,CreatureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CreatureDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDCreature = MyBase.Columns("IDCreature")
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnSexe = MyBase.Columns("Sexe")
            Me.columnIDTypeCreature = MyBase.Columns("IDTypeCreature")
            Me.columnCourage = MyBase.Columns("Courage")
            Me.columnIntelligence = MyBase.Columns("Intelligence")
            Me.columnCharisme = MyBase.Columns("Charisme")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnForce = MyBase.Columns("Force")
            Me.columnEnergieVitale = MyBase.Columns("EnergieVitale")
            Me.columnEnergieAstrale = MyBase.Columns("EnergieAstrale")
            Me.columnKarma = MyBase.Columns("Karma")
            Me.columnPointsAventure = MyBase.Columns("PointsAventure")
            Me.columnFortune = MyBase.Columns("Fortune")
            Me.columnAttaque = MyBase.Columns("Attaque")
            Me.columnParade = MyBase.Columns("Parade")
            Me.columnPoidsPortable = MyBase.Columns("PoidsPortable")
            Me.columnNiveau = MyBase.Columns("Niveau")
            Me.columnPortraitBlason = MyBase.Columns("PortraitBlason")
            Me.columnVitesse = MyBase.Columns("Vitesse")
            Me.columnEndurance = MyBase.Columns("Endurance")
            Me.columnClasseMonstre = MyBase.Columns("ClasseMonstre")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDCreature = New Global.System.Data.DataColumn("IDCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCreature)
            Me.columnNom = New Global.System.Data.DataColumn("Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom)
            Me.columnSexe = New Global.System.Data.DataColumn("Sexe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexe)
            Me.columnIDTypeCreature = New Global.System.Data.DataColumn("IDTypeCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTypeCreature)
            Me.columnCourage = New Global.System.Data.DataColumn("Courage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourage)
            Me.columnIntelligence = New Global.System.Data.DataColumn("Intelligence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntelligence)
            Me.columnCharisme = New Global.System.Data.DataColumn("Charisme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharisme)
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnForce = New Global.System.Data.DataColumn("Force", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForce)
            Me.columnEnergieVitale = New Global.System.Data.DataColumn("EnergieVitale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergieVitale)
            Me.columnEnergieAstrale = New Global.System.Data.DataColumn("EnergieAstrale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergieAstrale)
            Me.columnKarma = New Global.System.Data.DataColumn("Karma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarma)
            Me.columnPointsAventure = New Global.System.Data.DataColumn("PointsAventure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointsAventure)
            Me.columnFortune = New Global.System.Data.DataColumn("Fortune", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFortune)
            Me.columnAttaque = New Global.System.Data.DataColumn("Attaque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttaque)
            Me.columnParade = New Global.System.Data.DataColumn("Parade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParade)
            Me.columnPoidsPortable = New Global.System.Data.DataColumn("PoidsPortable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoidsPortable)
            Me.columnNiveau = New Global.System.Data.DataColumn("Niveau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau)
            Me.columnPortraitBlason = New Global.System.Data.DataColumn("PortraitBlason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortraitBlason)
            Me.columnVitesse = New Global.System.Data.DataColumn("Vitesse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitesse)
            Me.columnEndurance = New Global.System.Data.DataColumn("Endurance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndurance)
            Me.columnClasseMonstre = New Global.System.Data.DataColumn("ClasseMonstre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseMonstre)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCreature}, true))
            Me.columnIDCreature.AutoIncrement = true
            Me.columnIDCreature.AllowDBNull = false
            Me.columnIDCreature.Unique = true
            Me.columnNom.MaxLength = 255
            Me.columnSexe.MaxLength = 255
            Me.columnPortraitBlason.MaxLength = 255
            Me.columnDescription.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCreatureRow() As CreatureRow
            Return CType(Me.NewRow,CreatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CreatureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CreatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CreatureRowChangedEvent) Is Nothing) Then
                RaiseEvent CreatureRowChanged(Me, New CreatureRowChangeEvent(CType(e.Row,CreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CreatureRowChangingEvent) Is Nothing) Then
                RaiseEvent CreatureRowChanging(Me, New CreatureRowChangeEvent(CType(e.Row,CreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CreatureRowDeletedEvent) Is Nothing) Then
                RaiseEvent CreatureRowDeleted(Me, New CreatureRowChangeEvent(CType(e.Row,CreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CreatureRowDeletingEvent) Is Nothing) Then
                RaiseEvent CreatureRowDeleting(Me, New CreatureRowChangeEvent(CType(e.Row,CreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCreatureRow(ByVal row As CreatureRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DalvaRaDataSet = New DalvaRaDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "CreatureDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TypeCreatureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDTypeCreature As Global.System.Data.DataColumn
        
        Private columnLibelleTypeCreature As Global.System.Data.DataColumn
        
        Private columnOfficiel As Global.System.Data.DataColumn
        
        Private columnRequisCourageCreature As Global.System.Data.DataColumn
        
        Private columnRequisIntelligenceCreature As Global.System.Data.DataColumn
        
        Private columnRequisCharismeCreature As Global.System.Data.DataColumn
        
        Private columnRequisAdresseCreature As Global.System.Data.DataColumn
        
        Private columnRequisForceCreature As Global.System.Data.DataColumn
        
        Private columnEnergieVitaleCreature As Global.System.Data.DataColumn
        
        Private columnEnergieAstraleCreature As Global.System.Data.DataColumn
        
        Private columnKarmaCreature As Global.System.Data.DataColumn
        
        Private columnRestrictionCourageCreature As Global.System.Data.DataColumn
        
        Private columnRestrictionIntelligenceCreature As Global.System.Data.DataColumn
        
        Private columnRestrictionCharismeCreature As Global.System.Data.DataColumn
        
        Private columnRestrictionAdresseCreature As Global.System.Data.DataColumn
        
        Private columnRestrictionForceCreature As Global.System.Data.DataColumn
        
        Private columnMinimumCourageCreature As Global.System.Data.DataColumn
        
        Private columnMinimumIntelligenceCreature As Global.System.Data.DataColumn
        
        Private columnMinimumCharismeCreature As Global.System.Data.DataColumn
        
        Private columnMinimumAdresseCreature As Global.System.Data.DataColumn
        
        Private columnMinimumForceCreature As Global.System.Data.DataColumn
        
        Private columnMaximumCourageCreature As Global.System.Data.DataColumn
        
        Private columnMaximumIntelligenceCreature As Global.System.Data.DataColumn
        
        Private columnMaximumCharismeCreature As Global.System.Data.DataColumn
        
        Private columnMaximumAdresseCreature As Global.System.Data.DataColumn
        
        Private columnMaximumForceCreature As Global.System.Data.DataColumn
        
        Private columnCheminImageCreature As Global.System.Data.DataColumn
        
        Private columnDescriptionCreature As Global.System.Data.DataColumn
        
        Private columnModificationAutoriseeCreature As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TypeCreature"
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
        Public ReadOnly Property IDTypeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTypeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleTypeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelleTypeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfficielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficiel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequisCourageCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequisCourageCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequisIntelligenceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequisIntelligenceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequisCharismeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequisCharismeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequisAdresseCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequisAdresseCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequisForceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequisForceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnergieVitaleCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergieVitaleCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnergieAstraleCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergieAstraleCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KarmaCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarmaCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestrictionCourageCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestrictionCourageCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestrictionIntelligenceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestrictionIntelligenceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestrictionCharismeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestrictionCharismeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestrictionAdresseCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestrictionAdresseCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestrictionForceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestrictionForceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumCourageCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumCourageCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumIntelligenceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumIntelligenceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumCharismeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumCharismeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumAdresseCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumAdresseCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumForceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumForceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumCourageCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumCourageCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumIntelligenceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumIntelligenceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumCharismeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumCharismeCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumAdresseCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumAdresseCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumForceCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumForceCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheminImageCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheminImageCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptionCreature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificationAutoriseeCreatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificationAutoriseeCreature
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TypeCreatureRow
            Get
                Return CType(Me.Rows(index),TypeCreatureRow)
            End Get
        End Property
        
        Public Event TypeCreatureRowChanging As TypeCreatureRowChangeEventHandler
        
        Public Event TypeCreatureRowChanged As TypeCreatureRowChangeEventHandler
        
        Public Event TypeCreatureRowDeleting As TypeCreatureRowChangeEventHandler
        
        Public Event TypeCreatureRowDeleted As TypeCreatureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTypeCreatureRow(ByVal row As TypeCreatureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTypeCreatureRow(ByVal LibelleTypeCreature As String, ByVal Officiel As Boolean, ByVal RequisCourageCreature As Integer, ByVal RequisIntelligenceCreature As Integer, ByVal RequisCharismeCreature As Integer, ByVal RequisAdresseCreature As Integer, ByVal RequisForceCreature As Integer, ByVal EnergieVitaleCreature As Integer, ByVal EnergieAstraleCreature As Integer, ByVal KarmaCreature As Integer, ByVal RestrictionCourageCreature As Integer, ByVal RestrictionIntelligenceCreature As Integer, ByVal RestrictionCharismeCreature As Integer, ByVal RestrictionAdresseCreature As Integer, ByVal RestrictionForceCreature As Integer, ByVal MinimumCourageCreature As Integer, ByVal MinimumIntelligenceCreature As Integer, ByVal MinimumCharismeCreature As Integer, ByVal MinimumAdresseCreature As Integer, ByVal MinimumForceCreature As Integer, ByVal MaximumCourageCreature As Integer, ByVal MaximumIntelligenceCreature As Integer, ByVal MaximumCharismeCreature As Integer, ByVal MaximumAdresseCreature As Integer, ByVal MaximumForceCreature As Integer, ByVal CheminImageCreature As String, ByVal DescriptionCreature As String, ByVal ModificationAutoriseeCreature As Boolean) As TypeCreatureRow
            Dim rowTypeCreatureRow As TypeCreatureRow = CType(Me.NewRow,TypeCreatureRow)
            rowTypeCreatureRow.ItemArray = New Object() {Nothing, LibelleTypeCreature, Officiel, RequisCourageCreature, RequisIntelligenceCreature, RequisCharismeCreature, RequisAdresseCreature, RequisForceCreature, EnergieVitaleCreature, EnergieAstraleCreature, KarmaCreature, RestrictionCourageCreature, RestrictionIntelligenceCreature, RestrictionCharismeCreature, RestrictionAdresseCreature, RestrictionForceCreature, MinimumCourageCreature, MinimumIntelligenceCreature, MinimumCharismeCreature, MinimumAdresseCreature, MinimumForceCreature, MaximumCourageCreature, MaximumIntelligenceCreature, MaximumCharismeCreature, MaximumAdresseCreature, MaximumForceCreature, CheminImageCreature, DescriptionCreature, ModificationAutoriseeCreature}
            Me.Rows.Add(rowTypeCreatureRow)
            Return rowTypeCreatureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDTypeCreature(ByVal IDTypeCreature As Integer) As TypeCreatureRow
            Return CType(Me.Rows.Find(New Object() {IDTypeCreature}),TypeCreatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TypeCreatureDataTable = CType(MyBase.Clone,TypeCreatureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TypeCreatureDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDTypeCreature = MyBase.Columns("IDTypeCreature")
            Me.columnLibelleTypeCreature = MyBase.Columns("LibelleTypeCreature")
            Me.columnOfficiel = MyBase.Columns("Officiel")
            Me.columnRequisCourageCreature = MyBase.Columns("RequisCourageCreature")
            Me.columnRequisIntelligenceCreature = MyBase.Columns("RequisIntelligenceCreature")
            Me.columnRequisCharismeCreature = MyBase.Columns("RequisCharismeCreature")
            Me.columnRequisAdresseCreature = MyBase.Columns("RequisAdresseCreature")
            Me.columnRequisForceCreature = MyBase.Columns("RequisForceCreature")
            Me.columnEnergieVitaleCreature = MyBase.Columns("EnergieVitaleCreature")
            Me.columnEnergieAstraleCreature = MyBase.Columns("EnergieAstraleCreature")
            Me.columnKarmaCreature = MyBase.Columns("KarmaCreature")
            Me.columnRestrictionCourageCreature = MyBase.Columns("RestrictionCourageCreature")
            Me.columnRestrictionIntelligenceCreature = MyBase.Columns("RestrictionIntelligenceCreature")
            Me.columnRestrictionCharismeCreature = MyBase.Columns("RestrictionCharismeCreature")
            Me.columnRestrictionAdresseCreature = MyBase.Columns("RestrictionAdresseCreature")
            Me.columnRestrictionForceCreature = MyBase.Columns("RestrictionForceCreature")
            Me.columnMinimumCourageCreature = MyBase.Columns("MinimumCourageCreature")
            Me.columnMinimumIntelligenceCreature = MyBase.Columns("MinimumIntelligenceCreature")
            Me.columnMinimumCharismeCreature = MyBase.Columns("MinimumCharismeCreature")
            Me.columnMinimumAdresseCreature = MyBase.Columns("MinimumAdresseCreature")
            Me.columnMinimumForceCreature = MyBase.Columns("MinimumForceCreature")
            Me.columnMaximumCourageCreature = MyBase.Columns("MaximumCourageCreature")
            Me.columnMaximumIntelligenceCreature = MyBase.Columns("MaximumIntelligenceCreature")
            Me.columnMaximumCharismeCreature = MyBase.Columns("MaximumCharismeCreature")
            Me.columnMaximumAdresseCreature = MyBase.Columns("MaximumAdresseCreature")
            Me.columnMaximumForceCreature = MyBase.Columns("MaximumForceCreature")
            Me.columnCheminImageCreature = MyBase.Columns("CheminImageCreature")
            Me.columnDescriptionCreature = MyBase.Columns("DescriptionCreature")
            Me.columnModificationAutoriseeCreature = MyBase.Columns("ModificationAutoriseeCreature")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDTypeCreature = New Global.System.Data.DataColumn("IDTypeCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTypeCreature)
            Me.columnLibelleTypeCreature = New Global.System.Data.DataColumn("LibelleTypeCreature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelleTypeCreature)
            Me.columnOfficiel = New Global.System.Data.DataColumn("Officiel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficiel)
            Me.columnRequisCourageCreature = New Global.System.Data.DataColumn("RequisCourageCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequisCourageCreature)
            Me.columnRequisIntelligenceCreature = New Global.System.Data.DataColumn("RequisIntelligenceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequisIntelligenceCreature)
            Me.columnRequisCharismeCreature = New Global.System.Data.DataColumn("RequisCharismeCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequisCharismeCreature)
            Me.columnRequisAdresseCreature = New Global.System.Data.DataColumn("RequisAdresseCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequisAdresseCreature)
            Me.columnRequisForceCreature = New Global.System.Data.DataColumn("RequisForceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequisForceCreature)
            Me.columnEnergieVitaleCreature = New Global.System.Data.DataColumn("EnergieVitaleCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergieVitaleCreature)
            Me.columnEnergieAstraleCreature = New Global.System.Data.DataColumn("EnergieAstraleCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergieAstraleCreature)
            Me.columnKarmaCreature = New Global.System.Data.DataColumn("KarmaCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarmaCreature)
            Me.columnRestrictionCourageCreature = New Global.System.Data.DataColumn("RestrictionCourageCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestrictionCourageCreature)
            Me.columnRestrictionIntelligenceCreature = New Global.System.Data.DataColumn("RestrictionIntelligenceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestrictionIntelligenceCreature)
            Me.columnRestrictionCharismeCreature = New Global.System.Data.DataColumn("RestrictionCharismeCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestrictionCharismeCreature)
            Me.columnRestrictionAdresseCreature = New Global.System.Data.DataColumn("RestrictionAdresseCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestrictionAdresseCreature)
            Me.columnRestrictionForceCreature = New Global.System.Data.DataColumn("RestrictionForceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestrictionForceCreature)
            Me.columnMinimumCourageCreature = New Global.System.Data.DataColumn("MinimumCourageCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumCourageCreature)
            Me.columnMinimumIntelligenceCreature = New Global.System.Data.DataColumn("MinimumIntelligenceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumIntelligenceCreature)
            Me.columnMinimumCharismeCreature = New Global.System.Data.DataColumn("MinimumCharismeCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumCharismeCreature)
            Me.columnMinimumAdresseCreature = New Global.System.Data.DataColumn("MinimumAdresseCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumAdresseCreature)
            Me.columnMinimumForceCreature = New Global.System.Data.DataColumn("MinimumForceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumForceCreature)
            Me.columnMaximumCourageCreature = New Global.System.Data.DataColumn("MaximumCourageCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumCourageCreature)
            Me.columnMaximumIntelligenceCreature = New Global.System.Data.DataColumn("MaximumIntelligenceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumIntelligenceCreature)
            Me.columnMaximumCharismeCreature = New Global.System.Data.DataColumn("MaximumCharismeCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumCharismeCreature)
            Me.columnMaximumAdresseCreature = New Global.System.Data.DataColumn("MaximumAdresseCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumAdresseCreature)
            Me.columnMaximumForceCreature = New Global.System.Data.DataColumn("MaximumForceCreature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumForceCreature)
            Me.columnCheminImageCreature = New Global.System.Data.DataColumn("CheminImageCreature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheminImageCreature)
            Me.columnDescriptionCreature = New Global.System.Data.DataColumn("DescriptionCreature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptionCreature)
            Me.columnModificationAutoriseeCreature = New Global.System.Data.DataColumn("ModificationAutoriseeCreature", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificationAutoriseeCreature)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDTypeCreature}, true))
            Me.columnIDTypeCreature.AutoIncrement = true
            Me.columnIDTypeCreature.AllowDBNull = false
            Me.columnIDTypeCreature.Unique = true
            Me.columnLibelleTypeCreature.MaxLength = 255
            Me.columnCheminImageCreature.MaxLength = 255
            Me.columnDescriptionCreature.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTypeCreatureRow() As TypeCreatureRow
            Return CType(Me.NewRow,TypeCreatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TypeCreatureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TypeCreatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TypeCreatureRowChangedEvent) Is Nothing) Then
                RaiseEvent TypeCreatureRowChanged(Me, New TypeCreatureRowChangeEvent(CType(e.Row,TypeCreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TypeCreatureRowChangingEvent) Is Nothing) Then
                RaiseEvent TypeCreatureRowChanging(Me, New TypeCreatureRowChangeEvent(CType(e.Row,TypeCreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TypeCreatureRowDeletedEvent) Is Nothing) Then
                RaiseEvent TypeCreatureRowDeleted(Me, New TypeCreatureRowChangeEvent(CType(e.Row,TypeCreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TypeCreatureRowDeletingEvent) Is Nothing) Then
                RaiseEvent TypeCreatureRowDeleting(Me, New TypeCreatureRowChangeEvent(CType(e.Row,TypeCreatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTypeCreatureRow(ByVal row As TypeCreatureRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DalvaRaDataSet = New DalvaRaDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "TypeCreatureDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArmesRow
        Inherits Global.System.Data.DataRow
        
        Private tableArmes As ArmesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArmes = CType(Me.Table,ArmesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDArme() As Integer
            Get
                Return CType(Me(Me.tableArmes.IDArmeColumn),Integer)
            End Get
            Set
                Me(Me.tableArmes.IDArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreationArme() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArmes.DateCreationArmeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateCreationArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.DateCreationArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateModificationArme() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArmes.DateModificationArmeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateModificationArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.DateModificationArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LibelleArme() As String
            Get
                Try 
                    Return CType(Me(Me.tableArmes.LibelleArmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LibelleArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.LibelleArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeArme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArmes.TypeArmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TypeArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.TypeArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointsImpactArme() As String
            Get
                Try 
                    Return CType(Me(Me.tableArmes.PointsImpactArmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PointsImpactArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.PointsImpactArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoidsArme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArmes.PoidsArmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.PoidsArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AttaqueArme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArmes.AttaqueArmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AttaqueArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.AttaqueArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParadeArme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArmes.ParadeArmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ParadeArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.ParadeArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RuptureArme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArmes.RuptureArmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RuptureArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.RuptureArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrixArme() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArmes.PrixArmeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PrixArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.PrixArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescriptionArme() As String
            Get
                Try 
                    Return CType(Me(Me.tableArmes.DescriptionArmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DescriptionArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.DescriptionArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageArme() As String
            Get
                Try 
                    Return CType(Me(Me.tableArmes.ImageArmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ImageArme' dans la table 'Armes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArmes.ImageArmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCreationArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.DateCreationArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCreationArmeNull()
            Me(Me.tableArmes.DateCreationArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateModificationArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.DateModificationArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateModificationArmeNull()
            Me(Me.tableArmes.DateModificationArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.LibelleArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleArmeNull()
            Me(Me.tableArmes.LibelleArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.TypeArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeArmeNull()
            Me(Me.tableArmes.TypeArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsImpactArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.PointsImpactArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsImpactArmeNull()
            Me(Me.tableArmes.PointsImpactArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoidsArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.PoidsArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoidsArmeNull()
            Me(Me.tableArmes.PoidsArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttaqueArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.AttaqueArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttaqueArmeNull()
            Me(Me.tableArmes.AttaqueArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParadeArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.ParadeArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParadeArmeNull()
            Me(Me.tableArmes.ParadeArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuptureArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.RuptureArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuptureArmeNull()
            Me(Me.tableArmes.RuptureArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrixArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.PrixArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrixArmeNull()
            Me(Me.tableArmes.PrixArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.DescriptionArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionArmeNull()
            Me(Me.tableArmes.DescriptionArmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageArmeNull() As Boolean
            Return Me.IsNull(Me.tableArmes.ImageArmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageArmeNull()
            Me(Me.tableArmes.ImageArmeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CreatureRow
        Inherits Global.System.Data.DataRow
        
        Private tableCreature As CreatureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCreature = CType(Me.Table,CreatureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCreature() As Integer
            Get
                Return CType(Me(Me.tableCreature.IDCreatureColumn),Integer)
            End Get
            Set
                Me(Me.tableCreature.IDCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCreature.NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nom' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sexe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCreature.SexeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Sexe' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.SexeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTypeCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.IDTypeCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IDTypeCreature' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.IDTypeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Courage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.CourageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Courage' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.CourageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Intelligence() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.IntelligenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Intelligence' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.IntelligenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Charisme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.CharismeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Charisme' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.CharismeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.AdresseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.AdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Force() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.ForceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Force' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.ForceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnergieVitale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.EnergieVitaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EnergieVitale' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.EnergieVitaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnergieAstrale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.EnergieAstraleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EnergieAstrale' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.EnergieAstraleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Karma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.KarmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Karma' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.KarmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PointsAventure() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.PointsAventureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PointsAventure' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.PointsAventureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fortune() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.FortuneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fortune' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.FortuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attaque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.AttaqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Attaque' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.AttaqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.ParadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Parade' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.ParadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoidsPortable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.PoidsPortableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsPortable' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.PoidsPortableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Niveau() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.NiveauColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Niveau' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.NiveauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortraitBlason() As String
            Get
                Try 
                    Return CType(Me(Me.tableCreature.PortraitBlasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PortraitBlason' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.PortraitBlasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitesse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.VitesseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Vitesse' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.VitesseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Endurance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.EnduranceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Endurance' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.EnduranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClasseMonstre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCreature.ClasseMonstreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ClasseMonstre' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.ClasseMonstreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCreature.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Description' dans la table 'Creature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCreature.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomNull() As Boolean
            Return Me.IsNull(Me.tableCreature.NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomNull()
            Me(Me.tableCreature.NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexeNull() As Boolean
            Return Me.IsNull(Me.tableCreature.SexeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexeNull()
            Me(Me.tableCreature.SexeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDTypeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableCreature.IDTypeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDTypeCreatureNull()
            Me(Me.tableCreature.IDTypeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCourageNull() As Boolean
            Return Me.IsNull(Me.tableCreature.CourageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCourageNull()
            Me(Me.tableCreature.CourageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntelligenceNull() As Boolean
            Return Me.IsNull(Me.tableCreature.IntelligenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntelligenceNull()
            Me(Me.tableCreature.IntelligenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCharismeNull() As Boolean
            Return Me.IsNull(Me.tableCreature.CharismeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCharismeNull()
            Me(Me.tableCreature.CharismeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresseNull() As Boolean
            Return Me.IsNull(Me.tableCreature.AdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresseNull()
            Me(Me.tableCreature.AdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceNull() As Boolean
            Return Me.IsNull(Me.tableCreature.ForceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceNull()
            Me(Me.tableCreature.ForceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergieVitaleNull() As Boolean
            Return Me.IsNull(Me.tableCreature.EnergieVitaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergieVitaleNull()
            Me(Me.tableCreature.EnergieVitaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergieAstraleNull() As Boolean
            Return Me.IsNull(Me.tableCreature.EnergieAstraleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergieAstraleNull()
            Me(Me.tableCreature.EnergieAstraleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKarmaNull() As Boolean
            Return Me.IsNull(Me.tableCreature.KarmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKarmaNull()
            Me(Me.tableCreature.KarmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsAventureNull() As Boolean
            Return Me.IsNull(Me.tableCreature.PointsAventureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsAventureNull()
            Me(Me.tableCreature.PointsAventureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFortuneNull() As Boolean
            Return Me.IsNull(Me.tableCreature.FortuneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFortuneNull()
            Me(Me.tableCreature.FortuneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttaqueNull() As Boolean
            Return Me.IsNull(Me.tableCreature.AttaqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttaqueNull()
            Me(Me.tableCreature.AttaqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParadeNull() As Boolean
            Return Me.IsNull(Me.tableCreature.ParadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParadeNull()
            Me(Me.tableCreature.ParadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoidsPortableNull() As Boolean
            Return Me.IsNull(Me.tableCreature.PoidsPortableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoidsPortableNull()
            Me(Me.tableCreature.PoidsPortableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNiveauNull() As Boolean
            Return Me.IsNull(Me.tableCreature.NiveauColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNiveauNull()
            Me(Me.tableCreature.NiveauColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortraitBlasonNull() As Boolean
            Return Me.IsNull(Me.tableCreature.PortraitBlasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortraitBlasonNull()
            Me(Me.tableCreature.PortraitBlasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitesseNull() As Boolean
            Return Me.IsNull(Me.tableCreature.VitesseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitesseNull()
            Me(Me.tableCreature.VitesseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnduranceNull() As Boolean
            Return Me.IsNull(Me.tableCreature.EnduranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnduranceNull()
            Me(Me.tableCreature.EnduranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClasseMonstreNull() As Boolean
            Return Me.IsNull(Me.tableCreature.ClasseMonstreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClasseMonstreNull()
            Me(Me.tableCreature.ClasseMonstreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCreature.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCreature.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TypeCreatureRow
        Inherits Global.System.Data.DataRow
        
        Private tableTypeCreature As TypeCreatureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTypeCreature = CType(Me.Table,TypeCreatureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTypeCreature() As Integer
            Get
                Return CType(Me(Me.tableTypeCreature.IDTypeCreatureColumn),Integer)
            End Get
            Set
                Me(Me.tableTypeCreature.IDTypeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LibelleTypeCreature() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.LibelleTypeCreatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LibelleTypeCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.LibelleTypeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Officiel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.OfficielColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Officiel' dans la table 'TypeCreature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.OfficielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisCourageCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RequisCourageCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RequisCourageCreature' dans la table 'TypeCreature' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RequisCourageCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisIntelligenceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RequisIntelligenceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RequisIntelligenceCreature' dans la table 'TypeCreatur"& _ 
                            "e' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RequisIntelligenceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisCharismeCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RequisCharismeCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RequisCharismeCreature' dans la table 'TypeCreature' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RequisCharismeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisAdresseCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RequisAdresseCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RequisAdresseCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RequisAdresseCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequisForceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RequisForceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RequisForceCreature' dans la table 'TypeCreature' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RequisForceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnergieVitaleCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.EnergieVitaleCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EnergieVitaleCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.EnergieVitaleCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnergieAstraleCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.EnergieAstraleCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EnergieAstraleCreature' dans la table 'TypeCreature' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.EnergieAstraleCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KarmaCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.KarmaCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'KarmaCreature' dans la table 'TypeCreature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.KarmaCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RestrictionCourageCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RestrictionCourageCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RestrictionCourageCreature' dans la table 'TypeCreature"& _ 
                            "' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RestrictionCourageCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RestrictionIntelligenceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RestrictionIntelligenceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RestrictionIntelligenceCreature' dans la table 'TypeCre"& _ 
                            "ature' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RestrictionIntelligenceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RestrictionCharismeCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RestrictionCharismeCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RestrictionCharismeCreature' dans la table 'TypeCreatur"& _ 
                            "e' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RestrictionCharismeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RestrictionAdresseCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RestrictionAdresseCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RestrictionAdresseCreature' dans la table 'TypeCreature"& _ 
                            "' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RestrictionAdresseCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RestrictionForceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.RestrictionForceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RestrictionForceCreature' dans la table 'TypeCreature'"& _ 
                            " est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.RestrictionForceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumCourageCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MinimumCourageCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MinimumCourageCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MinimumCourageCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumIntelligenceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MinimumIntelligenceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MinimumIntelligenceCreature' dans la table 'TypeCreatur"& _ 
                            "e' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MinimumIntelligenceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumCharismeCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MinimumCharismeCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MinimumCharismeCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MinimumCharismeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumAdresseCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MinimumAdresseCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MinimumAdresseCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MinimumAdresseCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumForceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MinimumForceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MinimumForceCreature' dans la table 'TypeCreature' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MinimumForceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximumCourageCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MaximumCourageCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MaximumCourageCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MaximumCourageCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximumIntelligenceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MaximumIntelligenceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MaximumIntelligenceCreature' dans la table 'TypeCreatur"& _ 
                            "e' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MaximumIntelligenceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximumCharismeCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MaximumCharismeCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MaximumCharismeCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MaximumCharismeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximumAdresseCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MaximumAdresseCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MaximumAdresseCreature' dans la table 'TypeCreature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MaximumAdresseCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximumForceCreature() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.MaximumForceCreatureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MaximumForceCreature' dans la table 'TypeCreature' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.MaximumForceCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheminImageCreature() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.CheminImageCreatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CheminImageCreature' dans la table 'TypeCreature' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.CheminImageCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescriptionCreature() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.DescriptionCreatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DescriptionCreature' dans la table 'TypeCreature' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.DescriptionCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModificationAutoriseeCreature() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTypeCreature.ModificationAutoriseeCreatureColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ModificationAutoriseeCreature' dans la table 'TypeCreatur"& _ 
                            "e' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeCreature.ModificationAutoriseeCreatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleTypeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.LibelleTypeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleTypeCreatureNull()
            Me(Me.tableTypeCreature.LibelleTypeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfficielNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.OfficielColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfficielNull()
            Me(Me.tableTypeCreature.OfficielColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequisCourageCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RequisCourageCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequisCourageCreatureNull()
            Me(Me.tableTypeCreature.RequisCourageCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequisIntelligenceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RequisIntelligenceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequisIntelligenceCreatureNull()
            Me(Me.tableTypeCreature.RequisIntelligenceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequisCharismeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RequisCharismeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequisCharismeCreatureNull()
            Me(Me.tableTypeCreature.RequisCharismeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequisAdresseCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RequisAdresseCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequisAdresseCreatureNull()
            Me(Me.tableTypeCreature.RequisAdresseCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequisForceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RequisForceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequisForceCreatureNull()
            Me(Me.tableTypeCreature.RequisForceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergieVitaleCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.EnergieVitaleCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergieVitaleCreatureNull()
            Me(Me.tableTypeCreature.EnergieVitaleCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergieAstraleCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.EnergieAstraleCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergieAstraleCreatureNull()
            Me(Me.tableTypeCreature.EnergieAstraleCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKarmaCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.KarmaCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKarmaCreatureNull()
            Me(Me.tableTypeCreature.KarmaCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestrictionCourageCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RestrictionCourageCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestrictionCourageCreatureNull()
            Me(Me.tableTypeCreature.RestrictionCourageCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestrictionIntelligenceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RestrictionIntelligenceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestrictionIntelligenceCreatureNull()
            Me(Me.tableTypeCreature.RestrictionIntelligenceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestrictionCharismeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RestrictionCharismeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestrictionCharismeCreatureNull()
            Me(Me.tableTypeCreature.RestrictionCharismeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestrictionAdresseCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RestrictionAdresseCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestrictionAdresseCreatureNull()
            Me(Me.tableTypeCreature.RestrictionAdresseCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestrictionForceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.RestrictionForceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestrictionForceCreatureNull()
            Me(Me.tableTypeCreature.RestrictionForceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumCourageCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MinimumCourageCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumCourageCreatureNull()
            Me(Me.tableTypeCreature.MinimumCourageCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumIntelligenceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MinimumIntelligenceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumIntelligenceCreatureNull()
            Me(Me.tableTypeCreature.MinimumIntelligenceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumCharismeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MinimumCharismeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumCharismeCreatureNull()
            Me(Me.tableTypeCreature.MinimumCharismeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumAdresseCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MinimumAdresseCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumAdresseCreatureNull()
            Me(Me.tableTypeCreature.MinimumAdresseCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumForceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MinimumForceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumForceCreatureNull()
            Me(Me.tableTypeCreature.MinimumForceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumCourageCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MaximumCourageCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumCourageCreatureNull()
            Me(Me.tableTypeCreature.MaximumCourageCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumIntelligenceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MaximumIntelligenceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumIntelligenceCreatureNull()
            Me(Me.tableTypeCreature.MaximumIntelligenceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumCharismeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MaximumCharismeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumCharismeCreatureNull()
            Me(Me.tableTypeCreature.MaximumCharismeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumAdresseCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MaximumAdresseCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumAdresseCreatureNull()
            Me(Me.tableTypeCreature.MaximumAdresseCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumForceCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.MaximumForceCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumForceCreatureNull()
            Me(Me.tableTypeCreature.MaximumForceCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheminImageCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.CheminImageCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheminImageCreatureNull()
            Me(Me.tableTypeCreature.CheminImageCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.DescriptionCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionCreatureNull()
            Me(Me.tableTypeCreature.DescriptionCreatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificationAutoriseeCreatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeCreature.ModificationAutoriseeCreatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificationAutoriseeCreatureNull()
            Me(Me.tableTypeCreature.ModificationAutoriseeCreatureColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArmesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ArmesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArmesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArmesRow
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
    Public Class CreatureRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CreatureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CreatureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CreatureRow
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
    Public Class TypeCreatureRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TypeCreatureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TypeCreatureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TypeCreatureRow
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
