'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PrinciplesDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class PrinciplesDS
    Inherits Global.System.Data.DataSet
    
    Private tablePrinciples As PrinciplesDataTable
    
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
            If (Not (ds.Tables("Principles")) Is Nothing) Then
                MyBase.Tables.Add(New PrinciplesDataTable(ds.Tables("Principles")))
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
    Public ReadOnly Property Principles() As PrinciplesDataTable
        Get
            Return Me.tablePrinciples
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
        Dim cln As PrinciplesDS = CType(MyBase.Clone,PrinciplesDS)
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
            If (Not (ds.Tables("Principles")) Is Nothing) Then
                MyBase.Tables.Add(New PrinciplesDataTable(ds.Tables("Principles")))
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
        Me.tablePrinciples = CType(MyBase.Tables("Principles"),PrinciplesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrinciples) Is Nothing) Then
                Me.tablePrinciples.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PrinciplesDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PrinciplesDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePrinciples = New PrinciplesDataTable
        MyBase.Tables.Add(Me.tablePrinciples)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrinciples() As Boolean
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
        Dim ds As PrinciplesDS = New PrinciplesDS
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
    
    Public Delegate Sub PrinciplesRowChangeEventHandler(ByVal sender As Object, ByVal e As PrinciplesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PrinciplesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrincipleID As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTech As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechGER As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechJAP As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechCHI As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBM As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMGER As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMJAP As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMCHI As Global.System.Data.DataColumn
        
        Private columnPrincipleNameIT As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITGER As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITJAP As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITCHI As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnSpecial_Rank As Global.System.Data.DataColumn
        
        Private columnPrincipleImage As Global.System.Data.DataColumn
        
        Private columnSeparation As Global.System.Data.DataColumn
        
        Private columntmpPrinc As Global.System.Data.DataColumn
        
        Private columnMatrixOrder As Global.System.Data.DataColumn
        
        Private columnimagename As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechTUR As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMTUR As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITTUR As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechSPA As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMSPA As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITSPA As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechMX As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMMX As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITMX As Global.System.Data.DataColumn
        
        Private columnPrincipleNameTechFR As Global.System.Data.DataColumn
        
        Private columnPrincipleNameBMFR As Global.System.Data.DataColumn
        
        Private columnPrincipleNameITFR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Principles"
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
        Public ReadOnly Property PrincipleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTech
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechJAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechJAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechCHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechCHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMJAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMJAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMCHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMCHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITGER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITJAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITJAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITCHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITCHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special_RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial_Rank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmpPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpPrinc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatrixOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imagenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimagename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechTURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechTUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMTURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMTUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITTURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITTUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechSPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechSPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMSPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMSPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITSPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITSPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameTechFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameTechFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameBMFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameBMFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrincipleNameITFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipleNameITFR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrinciplesRow
            Get
                Return CType(Me.Rows(index),PrinciplesRow)
            End Get
        End Property
        
        Public Event PrinciplesRowChanging As PrinciplesRowChangeEventHandler
        
        Public Event PrinciplesRowChanged As PrinciplesRowChangeEventHandler
        
        Public Event PrinciplesRowDeleting As PrinciplesRowChangeEventHandler
        
        Public Event PrinciplesRowDeleted As PrinciplesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrinciplesRow(ByVal row As PrinciplesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrinciplesRow( _
                    ByVal PrincipleNameTech As String,  _
                    ByVal PrincipleNameTechGER As String,  _
                    ByVal PrincipleNameTechJAP As String,  _
                    ByVal PrincipleNameTechCHI As String,  _
                    ByVal PrincipleNameBM As String,  _
                    ByVal PrincipleNameBMGER As String,  _
                    ByVal PrincipleNameBMJAP As String,  _
                    ByVal PrincipleNameBMCHI As String,  _
                    ByVal PrincipleNameIT As String,  _
                    ByVal PrincipleNameITGER As String,  _
                    ByVal PrincipleNameITJAP As String,  _
                    ByVal PrincipleNameITCHI As String,  _
                    ByVal Rank As Integer,  _
                    ByVal Special_Rank As String,  _
                    ByVal PrincipleImage() As Byte,  _
                    ByVal Separation As String,  _
                    ByVal tmpPrinc As Byte,  _
                    ByVal MatrixOrder As Byte,  _
                    ByVal imagename As String,  _
                    ByVal PrincipleNameTechTUR As String,  _
                    ByVal PrincipleNameBMTUR As String,  _
                    ByVal PrincipleNameITTUR As String,  _
                    ByVal PrincipleNameTechSPA As String,  _
                    ByVal PrincipleNameBMSPA As String,  _
                    ByVal PrincipleNameITSPA As String,  _
                    ByVal PrincipleNameTechMX As String,  _
                    ByVal PrincipleNameBMMX As String,  _
                    ByVal PrincipleNameITMX As String,  _
                    ByVal PrincipleNameTechFR As String,  _
                    ByVal PrincipleNameBMFR As String,  _
                    ByVal PrincipleNameITFR As String) As PrinciplesRow
            Dim rowPrinciplesRow As PrinciplesRow = CType(Me.NewRow,PrinciplesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrincipleNameTech, PrincipleNameTechGER, PrincipleNameTechJAP, PrincipleNameTechCHI, PrincipleNameBM, PrincipleNameBMGER, PrincipleNameBMJAP, PrincipleNameBMCHI, PrincipleNameIT, PrincipleNameITGER, PrincipleNameITJAP, PrincipleNameITCHI, Rank, Special_Rank, PrincipleImage, Separation, tmpPrinc, MatrixOrder, imagename, PrincipleNameTechTUR, PrincipleNameBMTUR, PrincipleNameITTUR, PrincipleNameTechSPA, PrincipleNameBMSPA, PrincipleNameITSPA, PrincipleNameTechMX, PrincipleNameBMMX, PrincipleNameITMX, PrincipleNameTechFR, PrincipleNameBMFR, PrincipleNameITFR}
            rowPrinciplesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrinciplesRow)
            Return rowPrinciplesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPrincipleID(ByVal PrincipleID As Integer) As PrinciplesRow
            Return CType(Me.Rows.Find(New Object() {PrincipleID}),PrinciplesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrinciplesDataTable = CType(MyBase.Clone,PrinciplesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrinciplesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPrincipleID = MyBase.Columns("PrincipleID")
            Me.columnPrincipleNameTech = MyBase.Columns("PrincipleNameTech")
            Me.columnPrincipleNameTechGER = MyBase.Columns("PrincipleNameTechGER")
            Me.columnPrincipleNameTechJAP = MyBase.Columns("PrincipleNameTechJAP")
            Me.columnPrincipleNameTechCHI = MyBase.Columns("PrincipleNameTechCHI")
            Me.columnPrincipleNameBM = MyBase.Columns("PrincipleNameBM")
            Me.columnPrincipleNameBMGER = MyBase.Columns("PrincipleNameBMGER")
            Me.columnPrincipleNameBMJAP = MyBase.Columns("PrincipleNameBMJAP")
            Me.columnPrincipleNameBMCHI = MyBase.Columns("PrincipleNameBMCHI")
            Me.columnPrincipleNameIT = MyBase.Columns("PrincipleNameIT")
            Me.columnPrincipleNameITGER = MyBase.Columns("PrincipleNameITGER")
            Me.columnPrincipleNameITJAP = MyBase.Columns("PrincipleNameITJAP")
            Me.columnPrincipleNameITCHI = MyBase.Columns("PrincipleNameITCHI")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnSpecial_Rank = MyBase.Columns("Special_Rank")
            Me.columnPrincipleImage = MyBase.Columns("PrincipleImage")
            Me.columnSeparation = MyBase.Columns("Separation")
            Me.columntmpPrinc = MyBase.Columns("tmpPrinc")
            Me.columnMatrixOrder = MyBase.Columns("MatrixOrder")
            Me.columnimagename = MyBase.Columns("imagename")
            Me.columnPrincipleNameTechTUR = MyBase.Columns("PrincipleNameTechTUR")
            Me.columnPrincipleNameBMTUR = MyBase.Columns("PrincipleNameBMTUR")
            Me.columnPrincipleNameITTUR = MyBase.Columns("PrincipleNameITTUR")
            Me.columnPrincipleNameTechSPA = MyBase.Columns("PrincipleNameTechSPA")
            Me.columnPrincipleNameBMSPA = MyBase.Columns("PrincipleNameBMSPA")
            Me.columnPrincipleNameITSPA = MyBase.Columns("PrincipleNameITSPA")
            Me.columnPrincipleNameTechMX = MyBase.Columns("PrincipleNameTechMX")
            Me.columnPrincipleNameBMMX = MyBase.Columns("PrincipleNameBMMX")
            Me.columnPrincipleNameITMX = MyBase.Columns("PrincipleNameITMX")
            Me.columnPrincipleNameTechFR = MyBase.Columns("PrincipleNameTechFR")
            Me.columnPrincipleNameBMFR = MyBase.Columns("PrincipleNameBMFR")
            Me.columnPrincipleNameITFR = MyBase.Columns("PrincipleNameITFR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPrincipleID = New Global.System.Data.DataColumn("PrincipleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleID)
            Me.columnPrincipleNameTech = New Global.System.Data.DataColumn("PrincipleNameTech", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTech)
            Me.columnPrincipleNameTechGER = New Global.System.Data.DataColumn("PrincipleNameTechGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechGER)
            Me.columnPrincipleNameTechJAP = New Global.System.Data.DataColumn("PrincipleNameTechJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechJAP)
            Me.columnPrincipleNameTechCHI = New Global.System.Data.DataColumn("PrincipleNameTechCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechCHI)
            Me.columnPrincipleNameBM = New Global.System.Data.DataColumn("PrincipleNameBM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBM)
            Me.columnPrincipleNameBMGER = New Global.System.Data.DataColumn("PrincipleNameBMGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMGER)
            Me.columnPrincipleNameBMJAP = New Global.System.Data.DataColumn("PrincipleNameBMJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMJAP)
            Me.columnPrincipleNameBMCHI = New Global.System.Data.DataColumn("PrincipleNameBMCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMCHI)
            Me.columnPrincipleNameIT = New Global.System.Data.DataColumn("PrincipleNameIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameIT)
            Me.columnPrincipleNameITGER = New Global.System.Data.DataColumn("PrincipleNameITGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITGER)
            Me.columnPrincipleNameITJAP = New Global.System.Data.DataColumn("PrincipleNameITJAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITJAP)
            Me.columnPrincipleNameITCHI = New Global.System.Data.DataColumn("PrincipleNameITCHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITCHI)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnSpecial_Rank = New Global.System.Data.DataColumn("Special_Rank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial_Rank)
            Me.columnPrincipleImage = New Global.System.Data.DataColumn("PrincipleImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleImage)
            Me.columnSeparation = New Global.System.Data.DataColumn("Separation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparation)
            Me.columntmpPrinc = New Global.System.Data.DataColumn("tmpPrinc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpPrinc)
            Me.columnMatrixOrder = New Global.System.Data.DataColumn("MatrixOrder", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixOrder)
            Me.columnimagename = New Global.System.Data.DataColumn("imagename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimagename)
            Me.columnPrincipleNameTechTUR = New Global.System.Data.DataColumn("PrincipleNameTechTUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechTUR)
            Me.columnPrincipleNameBMTUR = New Global.System.Data.DataColumn("PrincipleNameBMTUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMTUR)
            Me.columnPrincipleNameITTUR = New Global.System.Data.DataColumn("PrincipleNameITTUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITTUR)
            Me.columnPrincipleNameTechSPA = New Global.System.Data.DataColumn("PrincipleNameTechSPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechSPA)
            Me.columnPrincipleNameBMSPA = New Global.System.Data.DataColumn("PrincipleNameBMSPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMSPA)
            Me.columnPrincipleNameITSPA = New Global.System.Data.DataColumn("PrincipleNameITSPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITSPA)
            Me.columnPrincipleNameTechMX = New Global.System.Data.DataColumn("PrincipleNameTechMX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechMX)
            Me.columnPrincipleNameBMMX = New Global.System.Data.DataColumn("PrincipleNameBMMX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMMX)
            Me.columnPrincipleNameITMX = New Global.System.Data.DataColumn("PrincipleNameITMX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITMX)
            Me.columnPrincipleNameTechFR = New Global.System.Data.DataColumn("PrincipleNameTechFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameTechFR)
            Me.columnPrincipleNameBMFR = New Global.System.Data.DataColumn("PrincipleNameBMFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameBMFR)
            Me.columnPrincipleNameITFR = New Global.System.Data.DataColumn("PrincipleNameITFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipleNameITFR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrincipleID}, true))
            Me.columnPrincipleID.AutoIncrement = true
            Me.columnPrincipleID.AllowDBNull = false
            Me.columnPrincipleID.Unique = true
            Me.columnPrincipleNameTech.MaxLength = 100
            Me.columnPrincipleNameTechGER.MaxLength = 100
            Me.columnPrincipleNameTechJAP.MaxLength = 100
            Me.columnPrincipleNameTechCHI.MaxLength = 100
            Me.columnPrincipleNameBM.MaxLength = 50
            Me.columnPrincipleNameBMGER.MaxLength = 50
            Me.columnPrincipleNameBMJAP.MaxLength = 255
            Me.columnPrincipleNameBMCHI.MaxLength = 50
            Me.columnPrincipleNameIT.MaxLength = 50
            Me.columnPrincipleNameITGER.MaxLength = 50
            Me.columnPrincipleNameITJAP.MaxLength = 50
            Me.columnPrincipleNameITCHI.MaxLength = 50
            Me.columnSpecial_Rank.MaxLength = 50
            Me.columnSeparation.MaxLength = 15
            Me.columnimagename.MaxLength = 50
            Me.columnPrincipleNameTechTUR.MaxLength = 100
            Me.columnPrincipleNameBMTUR.MaxLength = 50
            Me.columnPrincipleNameITTUR.MaxLength = 50
            Me.columnPrincipleNameTechSPA.MaxLength = 100
            Me.columnPrincipleNameBMSPA.MaxLength = 100
            Me.columnPrincipleNameITSPA.MaxLength = 100
            Me.columnPrincipleNameTechMX.MaxLength = 100
            Me.columnPrincipleNameBMMX.MaxLength = 100
            Me.columnPrincipleNameITMX.MaxLength = 100
            Me.columnPrincipleNameTechFR.MaxLength = 100
            Me.columnPrincipleNameBMFR.MaxLength = 100
            Me.columnPrincipleNameITFR.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPrinciplesRow() As PrinciplesRow
            Return CType(Me.NewRow,PrinciplesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrinciplesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrinciplesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrinciplesRowChangedEvent) Is Nothing) Then
                RaiseEvent PrinciplesRowChanged(Me, New PrinciplesRowChangeEvent(CType(e.Row,PrinciplesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrinciplesRowChangingEvent) Is Nothing) Then
                RaiseEvent PrinciplesRowChanging(Me, New PrinciplesRowChangeEvent(CType(e.Row,PrinciplesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrinciplesRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrinciplesRowDeleted(Me, New PrinciplesRowChangeEvent(CType(e.Row,PrinciplesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrinciplesRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrinciplesRowDeleting(Me, New PrinciplesRowChangeEvent(CType(e.Row,PrinciplesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrinciplesRow(ByVal row As PrinciplesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PrinciplesDS = New PrinciplesDS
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
            attribute2.FixedValue = "PrinciplesDataTable"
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
    Public Class PrinciplesRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrinciples As PrinciplesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrinciples = CType(Me.Table,PrinciplesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleID() As Integer
            Get
                Return CType(Me(Me.tablePrinciples.PrincipleIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTech() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTech' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechGER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechGER' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechJAP' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechCHI' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBM' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMGER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMGER' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMJAP' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMCHI' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameIT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameIT' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITGER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITGERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITGER' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITJAP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITJAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITJAP' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITJAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITCHI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITCHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITCHI' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITCHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rank() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.RankColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rank' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special_Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.Special_RankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special_Rank' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.Special_RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleImage' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Separation() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.SeparationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separation' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.SeparationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpPrinc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.tmpPrincColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpPrinc' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.tmpPrincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatrixOrder() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.MatrixOrderColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixOrder' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.MatrixOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imagename() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.imagenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imagename' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.imagenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechTUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechTURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechTUR' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechTURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMTUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMTURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMTUR' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMTURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITTUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITTURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITTUR' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITTURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechSPA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechSPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechSPA' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechSPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMSPA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMSPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMSPA' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMSPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITSPA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITSPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITSPA' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITSPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechMX() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechMXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechMX' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMMX() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMMXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMMX' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITMX() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITMXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITMX' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameTechFR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameTechFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameTechFR' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameTechFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameBMFR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameBMFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameBMFR' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameBMFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrincipleNameITFR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinciples.PrincipleNameITFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipleNameITFR' in table 'Principles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinciples.PrincipleNameITFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechNull()
            Me(Me.tablePrinciples.PrincipleNameTechColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechGERNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechGERNull()
            Me(Me.tablePrinciples.PrincipleNameTechGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechJAPNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechJAPNull()
            Me(Me.tablePrinciples.PrincipleNameTechJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechCHINull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechCHINull()
            Me(Me.tablePrinciples.PrincipleNameTechCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMNull()
            Me(Me.tablePrinciples.PrincipleNameBMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMGERNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMGERNull()
            Me(Me.tablePrinciples.PrincipleNameBMGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMJAPNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMJAPNull()
            Me(Me.tablePrinciples.PrincipleNameBMJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMCHINull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMCHINull()
            Me(Me.tablePrinciples.PrincipleNameBMCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITNull()
            Me(Me.tablePrinciples.PrincipleNameITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITGERNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITGERNull()
            Me(Me.tablePrinciples.PrincipleNameITGERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITJAPNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITJAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITJAPNull()
            Me(Me.tablePrinciples.PrincipleNameITJAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITCHINull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITCHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITCHINull()
            Me(Me.tablePrinciples.PrincipleNameITCHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRankNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.RankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRankNull()
            Me(Me.tablePrinciples.RankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial_RankNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.Special_RankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial_RankNull()
            Me(Me.tablePrinciples.Special_RankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleImageNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleImageNull()
            Me(Me.tablePrinciples.PrincipleImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeparationNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.SeparationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeparationNull()
            Me(Me.tablePrinciples.SeparationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpPrincNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.tmpPrincColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpPrincNull()
            Me(Me.tablePrinciples.tmpPrincColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatrixOrderNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.MatrixOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatrixOrderNull()
            Me(Me.tablePrinciples.MatrixOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimagenameNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.imagenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimagenameNull()
            Me(Me.tablePrinciples.imagenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechTURNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechTURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechTURNull()
            Me(Me.tablePrinciples.PrincipleNameTechTURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMTURNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMTURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMTURNull()
            Me(Me.tablePrinciples.PrincipleNameBMTURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITTURNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITTURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITTURNull()
            Me(Me.tablePrinciples.PrincipleNameITTURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechSPANull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechSPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechSPANull()
            Me(Me.tablePrinciples.PrincipleNameTechSPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMSPANull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMSPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMSPANull()
            Me(Me.tablePrinciples.PrincipleNameBMSPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITSPANull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITSPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITSPANull()
            Me(Me.tablePrinciples.PrincipleNameITSPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechMXNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechMXNull()
            Me(Me.tablePrinciples.PrincipleNameTechMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMMXNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMMXNull()
            Me(Me.tablePrinciples.PrincipleNameBMMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITMXNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITMXNull()
            Me(Me.tablePrinciples.PrincipleNameITMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameTechFRNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameTechFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameTechFRNull()
            Me(Me.tablePrinciples.PrincipleNameTechFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameBMFRNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameBMFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameBMFRNull()
            Me(Me.tablePrinciples.PrincipleNameBMFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrincipleNameITFRNull() As Boolean
            Return Me.IsNull(Me.tablePrinciples.PrincipleNameITFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrincipleNameITFRNull()
            Me(Me.tablePrinciples.PrincipleNameITFRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrinciplesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PrinciplesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PrinciplesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PrinciplesRow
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
