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
 Global.System.Xml.Serialization.XmlRootAttribute("ITParameterDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ITParameterDS
    Inherits Global.System.Data.DataSet
    
    Private tableInfoTechParameter As InfoTechParameterDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("InfoTechParameter")) Is Nothing) Then
                MyBase.Tables.Add(New InfoTechParameterDataTable(ds.Tables("InfoTechParameter")))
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
    Public ReadOnly Property InfoTechParameter() As InfoTechParameterDataTable
        Get
            Return Me.tableInfoTechParameter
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
        Dim cln As ITParameterDS = CType(MyBase.Clone,ITParameterDS)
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
            If (Not (ds.Tables("InfoTechParameter")) Is Nothing) Then
                MyBase.Tables.Add(New InfoTechParameterDataTable(ds.Tables("InfoTechParameter")))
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
        Me.tableInfoTechParameter = CType(MyBase.Tables("InfoTechParameter"),InfoTechParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfoTechParameter) Is Nothing) Then
                Me.tableInfoTechParameter.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ITParameterDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ITParameterDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInfoTechParameter = New InfoTechParameterDataTable
        MyBase.Tables.Add(Me.tableInfoTechParameter)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInfoTechParameter() As Boolean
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
        Dim ds As ITParameterDS = New ITParameterDS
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
    
    Public Delegate Sub InfoTechParameterRowChangeEventHandler(ByVal sender As Object, ByVal e As InfoTechParameterRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InfoTechParameterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnParameterID As Global.System.Data.DataColumn
        
        Private columnParameterDesc As Global.System.Data.DataColumn
        
        Private columnParameterDescGER As Global.System.Data.DataColumn
        
        Private columnParameterDescJAP As Global.System.Data.DataColumn
        
        Private columnParameterDescCHI As Global.System.Data.DataColumn
        
        Private columnParameterTooltip As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
        Private columnworsening As Global.System.Data.DataColumn
        
        Private columnAveragedList As Global.System.Data.DataColumn
        
        Private columnSpecialPrinciples As Global.System.Data.DataColumn
        
        Private columnCalculate_Weight As Global.System.Data.DataColumn
        
        Private columnParameterDescTUR As Global.System.Data.DataColumn
        
        Private columnParameterDescSPA As Global.System.Data.DataColumn
        
        Private columnParameterDescMX As Global.System.Data.DataColumn
        
        Private columnParameterDescFR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InfoTechParameter"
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
        Public ReadOnly Property ParameterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescJAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescJAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescCHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescCHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterTooltipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterTooltip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property worseningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworsening
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AveragedListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveragedList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialPrinciplesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialPrinciples
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Calculate_WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculate_Weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescTURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescTUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescSPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescSPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterDescFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterDescFR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InfoTechParameterRow
            Get
                Return CType(Me.Rows(index),InfoTechParameterRow)
            End Get
        End Property
        
        Public Event InfoTechParameterRowChanging As InfoTechParameterRowChangeEventHandler
        
        Public Event InfoTechParameterRowChanged As InfoTechParameterRowChangeEventHandler
        
        Public Event InfoTechParameterRowDeleting As InfoTechParameterRowChangeEventHandler
        
        Public Event InfoTechParameterRowDeleted As InfoTechParameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInfoTechParameterRow(ByVal row As InfoTechParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInfoTechParameterRow(ByVal ParameterDesc As String, ByVal ParameterDescGER As String, ByVal ParameterDescJAP As String, ByVal ParameterDescCHI As String, ByVal ParameterTooltip As String, ByVal category As String, ByVal worsening As String, ByVal AveragedList As String, ByVal SpecialPrinciples As String, ByVal Calculate_Weight As String, ByVal ParameterDescTUR As String, ByVal ParameterDescSPA As String, ByVal ParameterDescMX As String, ByVal ParameterDescFR As String) As InfoTechParameterRow
            Dim rowInfoTechParameterRow As InfoTechParameterRow = CType(Me.NewRow,InfoTechParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ParameterDesc, ParameterDescGER, ParameterDescJAP, ParameterDescCHI, ParameterTooltip, category, worsening, AveragedList, SpecialPrinciples, Calculate_Weight, ParameterDescTUR, ParameterDescSPA, ParameterDescMX, ParameterDescFR}
            rowInfoTechParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInfoTechParameterRow)
            Return rowInfoTechParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByParameterID(ByVal ParameterID As Integer) As InfoTechParameterRow
            Return CType(Me.Rows.Find(New Object() {ParameterID}),InfoTechParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InfoTechParameterDataTable = CType(MyBase.Clone,InfoTechParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InfoTechParameterDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnParameterID = MyBase.Columns("ParameterID")
            Me.columnParameterDesc = MyBase.Columns("ParameterDesc")
            Me.columnParameterDescGER = MyBase.Columns("ParameterDescGER")
            Me.columnParameterDescJAP = MyBase.Columns("ParameterDescJAP")
            Me.columnParameterDescCHI = MyBase.Columns("ParameterDescCHI")
            Me.columnParameterTooltip = MyBase.Columns("ParameterTooltip")
            Me.columncategory = MyBase.Columns("category")
            Me.columnworsening = MyBase.Columns("worsening")
            Me.columnAveragedList = MyBase.Columns("AveragedList")
            Me.columnSpecialPrinciples = MyBase.Columns("SpecialPrinciples")
            Me.columnCalculate_Weight = MyBase.Columns("Calculate_Weight")
            Me.columnParameterDescTUR = MyBase.Columns("ParameterDescTUR")
            Me.columnParameterDescSPA = MyBase.Columns("ParameterDescSPA")
            Me.columnParameterDescMX = MyBase.Columns("ParameterDescMX")
            Me.columnParameterDescFR = MyBase.Columns("ParameterDescFR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnParameterID = New Global.System.Data.DataColumn("ParameterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterID)
            Me.columnParameterDesc = New Global.System.Data.DataColumn("ParameterDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDesc)
            Me.columnParameterDescGER = New Global.System.Data.DataColumn("ParameterDescGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescGER)
            Me.columnParameterDescJAP = New Global.System.Data.DataColumn("ParameterDescJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescJAP)
            Me.columnParameterDescCHI = New Global.System.Data.DataColumn("ParameterDescCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescCHI)
            Me.columnParameterTooltip = New Global.System.Data.DataColumn("ParameterTooltip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterTooltip)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
            Me.columnworsening = New Global.System.Data.DataColumn("worsening", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworsening)
            Me.columnAveragedList = New Global.System.Data.DataColumn("AveragedList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAveragedList)
            Me.columnSpecialPrinciples = New Global.System.Data.DataColumn("SpecialPrinciples", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialPrinciples)
            Me.columnCalculate_Weight = New Global.System.Data.DataColumn("Calculate_Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculate_Weight)
            Me.columnParameterDescTUR = New Global.System.Data.DataColumn("ParameterDescTUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescTUR)
            Me.columnParameterDescSPA = New Global.System.Data.DataColumn("ParameterDescSPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescSPA)
            Me.columnParameterDescMX = New Global.System.Data.DataColumn("ParameterDescMX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescMX)
            Me.columnParameterDescFR = New Global.System.Data.DataColumn("ParameterDescFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescFR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnParameterID}, true))
            Me.columnParameterID.AutoIncrement = true
            Me.columnParameterID.AllowDBNull = false
            Me.columnParameterID.Unique = true
            Me.columnParameterDesc.MaxLength = 150
            Me.columnParameterDescGER.MaxLength = 150
            Me.columnParameterDescJAP.MaxLength = 150
            Me.columnParameterDescCHI.MaxLength = 150
            Me.columnParameterTooltip.MaxLength = 536870910
            Me.columncategory.MaxLength = 50
            Me.columnworsening.MaxLength = 150
            Me.columnAveragedList.MaxLength = 150
            Me.columnSpecialPrinciples.MaxLength = 150
            Me.columnCalculate_Weight.MaxLength = 50
            Me.columnParameterDescTUR.MaxLength = 150
            Me.columnParameterDescSPA.MaxLength = 150
            Me.columnParameterDescMX.MaxLength = 150
            Me.columnParameterDescFR.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInfoTechParameterRow() As InfoTechParameterRow
            Return CType(Me.NewRow,InfoTechParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InfoTechParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InfoTechParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InfoTechParameterRowChangedEvent) Is Nothing) Then
                RaiseEvent InfoTechParameterRowChanged(Me, New InfoTechParameterRowChangeEvent(CType(e.Row,InfoTechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InfoTechParameterRowChangingEvent) Is Nothing) Then
                RaiseEvent InfoTechParameterRowChanging(Me, New InfoTechParameterRowChangeEvent(CType(e.Row,InfoTechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InfoTechParameterRowDeletedEvent) Is Nothing) Then
                RaiseEvent InfoTechParameterRowDeleted(Me, New InfoTechParameterRowChangeEvent(CType(e.Row,InfoTechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InfoTechParameterRowDeletingEvent) Is Nothing) Then
                RaiseEvent InfoTechParameterRowDeleting(Me, New InfoTechParameterRowChangeEvent(CType(e.Row,InfoTechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInfoTechParameterRow(ByVal row As InfoTechParameterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ITParameterDS = New ITParameterDS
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
            attribute2.FixedValue = "InfoTechParameterDataTable"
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
    Partial Public Class InfoTechParameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableInfoTechParameter As InfoTechParameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfoTechParameter = CType(Me.Table,InfoTechParameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterID() As Integer
            Get
                Return CType(Me(Me.tableInfoTechParameter.ParameterIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDesc' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescGER() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescGER' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescJAP' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescCHI' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterTooltip() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterTooltipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterTooltip' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterTooltipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property worsening() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.worseningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'worsening' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.worseningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AveragedList() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.AveragedListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AveragedList' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.AveragedListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialPrinciples() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.SpecialPrinciplesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialPrinciples' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.SpecialPrinciplesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calculate_Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.Calculate_WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calculate_Weight' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.Calculate_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescTUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescTURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescTUR' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescTURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescSPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescSPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescSPA' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescSPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescMX() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescMXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescMX' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescFR() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoTechParameter.ParameterDescFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescFR' in table 'InfoTechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoTechParameter.ParameterDescFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescNull()
            Me(Me.tableInfoTechParameter.ParameterDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescGERNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescGERNull()
            Me(Me.tableInfoTechParameter.ParameterDescGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescJAPNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescJAPNull()
            Me(Me.tableInfoTechParameter.ParameterDescJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescCHINull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescCHINull()
            Me(Me.tableInfoTechParameter.ParameterDescCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTooltipNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterTooltipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTooltipNull()
            Me(Me.tableInfoTechParameter.ParameterTooltipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoryNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.categoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoryNull()
            Me(Me.tableInfoTechParameter.categoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworseningNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.worseningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworseningNull()
            Me(Me.tableInfoTechParameter.worseningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAveragedListNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.AveragedListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAveragedListNull()
            Me(Me.tableInfoTechParameter.AveragedListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialPrinciplesNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.SpecialPrinciplesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialPrinciplesNull()
            Me(Me.tableInfoTechParameter.SpecialPrinciplesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalculate_WeightNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.Calculate_WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalculate_WeightNull()
            Me(Me.tableInfoTechParameter.Calculate_WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescTURNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescTURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescTURNull()
            Me(Me.tableInfoTechParameter.ParameterDescTURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescSPANull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescSPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescSPANull()
            Me(Me.tableInfoTechParameter.ParameterDescSPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescMXNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescMXNull()
            Me(Me.tableInfoTechParameter.ParameterDescMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescFRNull() As Boolean
            Return Me.IsNull(Me.tableInfoTechParameter.ParameterDescFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescFRNull()
            Me(Me.tableInfoTechParameter.ParameterDescFRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InfoTechParameterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InfoTechParameterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InfoTechParameterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InfoTechParameterRow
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
