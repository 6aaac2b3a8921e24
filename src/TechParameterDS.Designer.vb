'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TechParameterDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class TechParameterDS
    Inherits Global.System.Data.DataSet
    
    Private tableTechParameter As TechParameterDataTable
    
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
            If (Not (ds.Tables("TechParameter")) Is Nothing) Then
                MyBase.Tables.Add(New TechParameterDataTable(ds.Tables("TechParameter")))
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
    Public ReadOnly Property TechParameter() As TechParameterDataTable
        Get
            Return Me.tableTechParameter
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
        Dim cln As TechParameterDS = CType(MyBase.Clone,TechParameterDS)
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
            If (Not (ds.Tables("TechParameter")) Is Nothing) Then
                MyBase.Tables.Add(New TechParameterDataTable(ds.Tables("TechParameter")))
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
        Me.tableTechParameter = CType(MyBase.Tables("TechParameter"),TechParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTechParameter) Is Nothing) Then
                Me.tableTechParameter.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TechParameterDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TechParameterDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTechParameter = New TechParameterDataTable()
        MyBase.Tables.Add(Me.tableTechParameter)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTechParameter() As Boolean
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
        Dim ds As TechParameterDS = New TechParameterDS()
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
    Public Delegate Sub TechParameterRowChangeEventHandler(ByVal sender As Object, ByVal e As TechParameterRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TechParameterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnParameterID As Global.System.Data.DataColumn
        
        Private columnParameterDesc As Global.System.Data.DataColumn
        
        Private columnworsening As Global.System.Data.DataColumn
        
        Private columnParameterDescGER As Global.System.Data.DataColumn
        
        Private columnParameterDescJAP As Global.System.Data.DataColumn
        
        Private columnParameterDescCHI As Global.System.Data.DataColumn
        
        Private columnParameterTooltip As Global.System.Data.DataColumn
        
        Private columnParameterTooltipGER As Global.System.Data.DataColumn
        
        Private columnParameterTooltipJAP As Global.System.Data.DataColumn
        
        Private columnParameterTooltipCHI As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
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
            Me.TableName = "TechParameter"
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
        Public ReadOnly Property ParameterTooltipGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterTooltipGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterTooltipJAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterTooltipJAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterTooltipCHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterTooltipCHI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TechParameterRow
            Get
                Return CType(Me.Rows(index),TechParameterRow)
            End Get
        End Property
        
        Public Event TechParameterRowChanging As TechParameterRowChangeEventHandler
        
        Public Event TechParameterRowChanged As TechParameterRowChangeEventHandler
        
        Public Event TechParameterRowDeleting As TechParameterRowChangeEventHandler
        
        Public Event TechParameterRowDeleted As TechParameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTechParameterRow(ByVal row As TechParameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTechParameterRow( _
                    ByVal ParameterID As Integer,  _
                    ByVal ParameterDesc As String,  _
                    ByVal worsening As String,  _
                    ByVal ParameterDescGER As String,  _
                    ByVal ParameterDescJAP As String,  _
                    ByVal ParameterDescCHI As String,  _
                    ByVal ParameterTooltip As String,  _
                    ByVal ParameterTooltipGER As String,  _
                    ByVal ParameterTooltipJAP As String,  _
                    ByVal ParameterTooltipCHI As String,  _
                    ByVal category As String,  _
                    ByVal AveragedList As String,  _
                    ByVal SpecialPrinciples As String,  _
                    ByVal Calculate_Weight As String,  _
                    ByVal ParameterDescTUR As String,  _
                    ByVal ParameterDescSPA As String,  _
                    ByVal ParameterDescMX As String,  _
                    ByVal ParameterDescFR As String) As TechParameterRow
            Dim rowTechParameterRow As TechParameterRow = CType(Me.NewRow,TechParameterRow)
            Dim columnValuesArray() As Object = New Object() {ParameterID, ParameterDesc, worsening, ParameterDescGER, ParameterDescJAP, ParameterDescCHI, ParameterTooltip, ParameterTooltipGER, ParameterTooltipJAP, ParameterTooltipCHI, category, AveragedList, SpecialPrinciples, Calculate_Weight, ParameterDescTUR, ParameterDescSPA, ParameterDescMX, ParameterDescFR}
            rowTechParameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTechParameterRow)
            Return rowTechParameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TechParameterDataTable = CType(MyBase.Clone,TechParameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TechParameterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnParameterID = MyBase.Columns("ParameterID")
            Me.columnParameterDesc = MyBase.Columns("ParameterDesc")
            Me.columnworsening = MyBase.Columns("worsening")
            Me.columnParameterDescGER = MyBase.Columns("ParameterDescGER")
            Me.columnParameterDescJAP = MyBase.Columns("ParameterDescJAP")
            Me.columnParameterDescCHI = MyBase.Columns("ParameterDescCHI")
            Me.columnParameterTooltip = MyBase.Columns("ParameterTooltip")
            Me.columnParameterTooltipGER = MyBase.Columns("ParameterTooltipGER")
            Me.columnParameterTooltipJAP = MyBase.Columns("ParameterTooltipJAP")
            Me.columnParameterTooltipCHI = MyBase.Columns("ParameterTooltipCHI")
            Me.columncategory = MyBase.Columns("category")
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
            Me.columnworsening = New Global.System.Data.DataColumn("worsening", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworsening)
            Me.columnParameterDescGER = New Global.System.Data.DataColumn("ParameterDescGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescGER)
            Me.columnParameterDescJAP = New Global.System.Data.DataColumn("ParameterDescJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescJAP)
            Me.columnParameterDescCHI = New Global.System.Data.DataColumn("ParameterDescCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterDescCHI)
            Me.columnParameterTooltip = New Global.System.Data.DataColumn("ParameterTooltip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterTooltip)
            Me.columnParameterTooltipGER = New Global.System.Data.DataColumn("ParameterTooltipGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterTooltipGER)
            Me.columnParameterTooltipJAP = New Global.System.Data.DataColumn("ParameterTooltipJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterTooltipJAP)
            Me.columnParameterTooltipCHI = New Global.System.Data.DataColumn("ParameterTooltipCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterTooltipCHI)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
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
            Me.columnParameterDesc.MaxLength = 240
            Me.columnworsening.MaxLength = 240
            Me.columnParameterDescGER.MaxLength = 150
            Me.columnParameterDescJAP.MaxLength = 150
            Me.columnParameterDescCHI.MaxLength = 150
            Me.columnParameterTooltip.MaxLength = 536870910
            Me.columnParameterTooltipGER.MaxLength = 536870910
            Me.columnParameterTooltipJAP.MaxLength = 536870910
            Me.columnParameterTooltipCHI.MaxLength = 536870910
            Me.columncategory.MaxLength = 240
            Me.columnAveragedList.MaxLength = 240
            Me.columnSpecialPrinciples.MaxLength = 240
            Me.columnCalculate_Weight.MaxLength = 50
            Me.columnParameterDescTUR.MaxLength = 150
            Me.columnParameterDescSPA.MaxLength = 150
            Me.columnParameterDescMX.MaxLength = 150
            Me.columnParameterDescFR.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTechParameterRow() As TechParameterRow
            Return CType(Me.NewRow,TechParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TechParameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TechParameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TechParameterRowChangedEvent) Is Nothing) Then
                RaiseEvent TechParameterRowChanged(Me, New TechParameterRowChangeEvent(CType(e.Row,TechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TechParameterRowChangingEvent) Is Nothing) Then
                RaiseEvent TechParameterRowChanging(Me, New TechParameterRowChangeEvent(CType(e.Row,TechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TechParameterRowDeletedEvent) Is Nothing) Then
                RaiseEvent TechParameterRowDeleted(Me, New TechParameterRowChangeEvent(CType(e.Row,TechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TechParameterRowDeletingEvent) Is Nothing) Then
                RaiseEvent TechParameterRowDeleting(Me, New TechParameterRowChangeEvent(CType(e.Row,TechParameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTechParameterRow(ByVal row As TechParameterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TechParameterDS = New TechParameterDS()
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
            attribute2.FixedValue = "TechParameterDataTable"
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
    Public Class TechParameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTechParameter As TechParameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTechParameter = CType(Me.Table,TechParameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterID' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDesc' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property worsening() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.worseningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'worsening' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.worseningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescGER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescGER' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescJAP' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescCHI' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterTooltip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterTooltipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterTooltip' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterTooltipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterTooltipGER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterTooltipGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterTooltipGER' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterTooltipGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterTooltipJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterTooltipJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterTooltipJAP' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterTooltipJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterTooltipCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterTooltipCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterTooltipCHI' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterTooltipCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AveragedList() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.AveragedListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AveragedList' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.AveragedListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialPrinciples() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.SpecialPrinciplesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialPrinciples' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.SpecialPrinciplesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calculate_Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.Calculate_WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calculate_Weight' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.Calculate_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescTUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescTURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescTUR' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescTURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescSPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescSPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescSPA' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescSPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescMX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescMXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescMX' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterDescFR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTechParameter.ParameterDescFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterDescFR' in table 'TechParameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTechParameter.ParameterDescFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterIDNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterIDNull()
            Me(Me.tableTechParameter.ParameterIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescNull()
            Me(Me.tableTechParameter.ParameterDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworseningNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.worseningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworseningNull()
            Me(Me.tableTechParameter.worseningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescGERNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescGERNull()
            Me(Me.tableTechParameter.ParameterDescGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescJAPNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescJAPNull()
            Me(Me.tableTechParameter.ParameterDescJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescCHINull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescCHINull()
            Me(Me.tableTechParameter.ParameterDescCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTooltipNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterTooltipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTooltipNull()
            Me(Me.tableTechParameter.ParameterTooltipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTooltipGERNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterTooltipGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTooltipGERNull()
            Me(Me.tableTechParameter.ParameterTooltipGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTooltipJAPNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterTooltipJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTooltipJAPNull()
            Me(Me.tableTechParameter.ParameterTooltipJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTooltipCHINull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterTooltipCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTooltipCHINull()
            Me(Me.tableTechParameter.ParameterTooltipCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoryNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.categoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoryNull()
            Me(Me.tableTechParameter.categoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAveragedListNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.AveragedListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAveragedListNull()
            Me(Me.tableTechParameter.AveragedListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialPrinciplesNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.SpecialPrinciplesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialPrinciplesNull()
            Me(Me.tableTechParameter.SpecialPrinciplesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalculate_WeightNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.Calculate_WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalculate_WeightNull()
            Me(Me.tableTechParameter.Calculate_WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescTURNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescTURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescTURNull()
            Me(Me.tableTechParameter.ParameterDescTURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescSPANull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescSPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescSPANull()
            Me(Me.tableTechParameter.ParameterDescSPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescMXNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescMXNull()
            Me(Me.tableTechParameter.ParameterDescMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterDescFRNull() As Boolean
            Return Me.IsNull(Me.tableTechParameter.ParameterDescFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterDescFRNull()
            Me(Me.tableTechParameter.ParameterDescFRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TechParameterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TechParameterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TechParameterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TechParameterRow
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
