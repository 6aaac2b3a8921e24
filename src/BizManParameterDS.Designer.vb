Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BizManParameterDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BizManParameterDS
    Inherits Global.System.Data.DataSet
    
    Private tableBizManParameter As BizManParameterDataTable
    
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
            If (Not (ds.Tables("BizManParameter")) Is Nothing) Then
                MyBase.Tables.Add(New BizManParameterDataTable(ds.Tables("BizManParameter")))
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
    Public ReadOnly Property BizManParameter() As BizManParameterDataTable
        Get
            Return Me.tableBizManParameter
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
        Dim cln As BizManParameterDS = CType(MyBase.Clone,BizManParameterDS)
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
            If (Not (ds.Tables("BizManParameter")) Is Nothing) Then
                MyBase.Tables.Add(New BizManParameterDataTable(ds.Tables("BizManParameter")))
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableBizManParameter = CType(MyBase.Tables("BizManParameter"),BizManParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBizManParameter) Is Nothing) Then
                Me.tableBizManParameter.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BizManParameterDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BizManParameterDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBizManParameter = New BizManParameterDataTable()
        MyBase.Tables.Add(Me.tableBizManParameter)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBizManParameter() As Boolean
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
        Dim ds As BizManParameterDS = New BizManParameterDS()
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
    
    Public Delegate Sub BizManParameterRowChangeEventHandler(ByVal sender As Object, ByVal e As BizManParameterRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BizManParameterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnParameterID As Global.System.Data.DataColumn
        
        Private columnParameterDesc As Global.System.Data.DataColumn
        
        Private columnworsening As Global.System.Data.DataColumn
        
        Private columnParameterDescGER As Global.System.Data.DataColumn
        
        Private columnParameterDescJAP As Global.System.Data.DataColumn
        
        Private columnParameterDescCHI As Global.System.Data.DataColumn
        
        Private columnParameterTooltip As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
        Private columnAveragedList As Global.System.Data.DataColumn
        
        Private columnCalculate_Weight As Global.System.Data.DataColumn
        
        Private columnParameterDescTUR As Global.System.Data.DataColumn
        
        Private columnParameterDescSPA As Global.System.Data.DataColumn
        
        Private columnParameterDescMX As Global.System.Data.DataColumn
        
        Private columnParameterDescFR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BizManParameter"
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
        Public ReadOnly Property worseningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworsening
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
        Public ReadOnly Property AveragedListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveragedList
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BizManParameterRow
            Get
                Return CType(Me.Rows(index),BizManParameterRow)
            End Get
        End Property
        
        Public Event BizManParameterRowChanging As BizManParameterRowChangeEventHandler
        
        Public Event BizManParameterRowChanged As BizManParameterRowChangeEventHandler
        
        Public Event BizManParameterRowDeleting As BizManParameterRowChangeEventHandler
        
        Public Event BizManParameterRowDeleted As BizManParameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBizManParameterRow(ByVal row As BizManParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBizManParameterRow(ByVal ParameterDesc As String, ByVal worsening As String, ByVal ParameterDescGER As String, ByVal ParameterDescJAP As String, ByVal ParameterDescCHI As String, ByVal ParameterTooltip As String, ByVal category As String, ByVal AveragedList As String, ByVal Calculate_Weight As String, ByVal ParameterDescTUR As String, ByVal ParameterDescSPA As String, ByVal ParameterDescMX As String, ByVal ParameterDescFR As String) As BizManParameterRow
            Dim rowBizManParameterRow As BizManParameterRow = CType(Me.NewRow,BizManParameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ParameterDesc, worsening, ParameterDescGER, ParameterDescJAP, ParameterDescCHI, ParameterTooltip, category, AveragedList, Calculate_Weight, ParameterDescTUR, ParameterDescSPA, ParameterDescMX, ParameterDescFR}
            rowBizManParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBizManParameterRow)
            Return rowBizManParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByParameterID(ByVal ParameterID As Integer) As BizManParameterRow
            Return CType(Me.Rows.Find(New Object() {ParameterID}),BizManParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BizManParameterDataTable = CType(MyBase.Clone,BizManParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BizManParameterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnParameterID = Me.Columns("ParameterID")
            Me.columnParameterDesc = Me.Columns("ParameterDesc")
            Me.columnworsening = Me.Columns("worsening")
            Me.columnParameterDescGER = Me.Columns("ParameterDescGER")
            Me.columnParameterDescJAP = Me.Columns("ParameterDescJAP")
            Me.columnParameterDescCHI = Me.Columns("ParameterDescCHI")
            Me.columnParameterTooltip = Me.Columns("ParameterTooltip")
            Me.columncategory = Me.Columns("category")
            Me.columnAveragedList = Me.Columns("AveragedList")
            Me.columnCalculate_Weight = Me.Columns("Calculate_Weight")
            Me.columnParameterDescTUR = Me.Columns("ParameterDescTUR")
            Me.columnParameterDescSPA = Me.Columns("ParameterDescSPA")
            Me.columnParameterDescMX = Me.Columns("ParameterDescMX")
            Me.columnParameterDescFR = Me.Columns("ParameterDescFR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnParameterID = New Global.System.Data.DataColumn("ParameterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterID)
            Me.columnParameterDesc = New Global.System.Data.DataColumn("ParameterDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDesc)
            Me.columnworsening = New Global.System.Data.DataColumn("worsening", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnworsening)
            Me.columnParameterDescGER = New Global.System.Data.DataColumn("ParameterDescGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescGER)
            Me.columnParameterDescJAP = New Global.System.Data.DataColumn("ParameterDescJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescJAP)
            Me.columnParameterDescCHI = New Global.System.Data.DataColumn("ParameterDescCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescCHI)
            Me.columnParameterTooltip = New Global.System.Data.DataColumn("ParameterTooltip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterTooltip)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncategory)
            Me.columnAveragedList = New Global.System.Data.DataColumn("AveragedList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAveragedList)
            Me.columnCalculate_Weight = New Global.System.Data.DataColumn("Calculate_Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCalculate_Weight)
            Me.columnParameterDescTUR = New Global.System.Data.DataColumn("ParameterDescTUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescTUR)
            Me.columnParameterDescSPA = New Global.System.Data.DataColumn("ParameterDescSPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescSPA)
            Me.columnParameterDescMX = New Global.System.Data.DataColumn("ParameterDescMX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescMX)
            Me.columnParameterDescFR = New Global.System.Data.DataColumn("ParameterDescFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParameterDescFR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnParameterID}, true))
            Me.columnParameterID.AutoIncrement = true
            Me.columnParameterID.AllowDBNull = false
            Me.columnParameterID.Unique = true
            Me.columnParameterDesc.MaxLength = 150
            Me.columnworsening.MaxLength = 50
            Me.columnParameterDescGER.MaxLength = 150
            Me.columnParameterDescJAP.MaxLength = 150
            Me.columnParameterDescCHI.MaxLength = 150
            Me.columnParameterTooltip.MaxLength = 536870910
            Me.columncategory.MaxLength = 50
            Me.columnAveragedList.MaxLength = 120
            Me.columnCalculate_Weight.MaxLength = 50
            Me.columnParameterDescTUR.MaxLength = 150
            Me.columnParameterDescSPA.MaxLength = 150
            Me.columnParameterDescMX.MaxLength = 150
            Me.columnParameterDescFR.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBizManParameterRow() As BizManParameterRow
            Return CType(Me.NewRow,BizManParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BizManParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BizManParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BizManParameterRowChanged(Me, New BizManParameterRowChangeEvent(CType(e.Row,BizManParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BizManParameterRowChanging(Me, New BizManParameterRowChangeEvent(CType(e.Row,BizManParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BizManParameterRowDeleted(Me, New BizManParameterRowChangeEvent(CType(e.Row,BizManParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BizManParameterRowDeleting(Me, New BizManParameterRowChangeEvent(CType(e.Row,BizManParameterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBizManParameterRow(ByVal row As BizManParameterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BizManParameterDS = New BizManParameterDS()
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
            attribute2.FixedValue = "BizManParameterDataTable"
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
    Partial Public Class BizManParameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableBizManParameter As BizManParameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBizManParameter = CType(Me.Table,BizManParameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterID() As Integer
            Get
                Return CType(Me(Me.tableBizManParameter.ParameterIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDesc' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property worsening() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.worseningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'worsening' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.worseningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescGER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescGER' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescJAP' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescCHI' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterTooltip() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterTooltipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterTooltip' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterTooltipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AveragedList() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.AveragedListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AveragedList' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.AveragedListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calculate_Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.Calculate_WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calculate_Weight' in table 'BizManParameter' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.Calculate_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescTUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescTURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescTUR' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescTURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescSPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescSPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescSPA' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescSPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescMX() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescMXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescMX' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescFR() As String
            Get
                Try 
                    Return CType(Me(Me.tableBizManParameter.ParameterDescFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescFR' in table 'BizManParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBizManParameter.ParameterDescFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescNull()
            Me(Me.tableBizManParameter.ParameterDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworseningNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.worseningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworseningNull()
            Me(Me.tableBizManParameter.worseningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescGERNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescGERNull()
            Me(Me.tableBizManParameter.ParameterDescGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescJAPNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescJAPNull()
            Me(Me.tableBizManParameter.ParameterDescJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescCHINull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescCHINull()
            Me(Me.tableBizManParameter.ParameterDescCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTooltipNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterTooltipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTooltipNull()
            Me(Me.tableBizManParameter.ParameterTooltipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoryNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.categoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoryNull()
            Me(Me.tableBizManParameter.categoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAveragedListNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.AveragedListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAveragedListNull()
            Me(Me.tableBizManParameter.AveragedListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalculate_WeightNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.Calculate_WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalculate_WeightNull()
            Me(Me.tableBizManParameter.Calculate_WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescTURNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescTURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescTURNull()
            Me(Me.tableBizManParameter.ParameterDescTURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescSPANull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescSPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescSPANull()
            Me(Me.tableBizManParameter.ParameterDescSPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescMXNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescMXNull()
            Me(Me.tableBizManParameter.ParameterDescMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescFRNull() As Boolean
            Return Me.IsNull(Me.tableBizManParameter.ParameterDescFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescFRNull()
            Me(Me.tableBizManParameter.ParameterDescFRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BizManParameterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BizManParameterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BizManParameterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BizManParameterRow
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
