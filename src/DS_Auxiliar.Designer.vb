Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_Auxiliar"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Private tableSOL_INFRAESTRUCTURA_CARGA As SOL_INFRAESTRUCTURA_CARGADataTable
    
    Private tableSOL_INFRA_VIAJES As SOL_INFRA_VIAJESDataTable
    
    Private tableSOL_INFRAESTRUCTURA As SOL_INFRAESTRUCTURADataTable
    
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
            If (Not (ds.Tables("SOL_INFRAESTRUCTURA_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_INFRAESTRUCTURA_CARGADataTable(ds.Tables("SOL_INFRAESTRUCTURA_CARGA")))
            End If
            If (Not (ds.Tables("SOL_INFRA_VIAJES")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_INFRA_VIAJESDataTable(ds.Tables("SOL_INFRA_VIAJES")))
            End If
            If (Not (ds.Tables("SOL_INFRAESTRUCTURA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_INFRAESTRUCTURADataTable(ds.Tables("SOL_INFRAESTRUCTURA")))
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
    Public ReadOnly Property SOL_INFRAESTRUCTURA_CARGA() As SOL_INFRAESTRUCTURA_CARGADataTable
        Get
            Return Me.tableSOL_INFRAESTRUCTURA_CARGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOL_INFRA_VIAJES() As SOL_INFRA_VIAJESDataTable
        Get
            Return Me.tableSOL_INFRA_VIAJES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOL_INFRAESTRUCTURA() As SOL_INFRAESTRUCTURADataTable
        Get
            Return Me.tableSOL_INFRAESTRUCTURA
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
        Dim cln As DS_Auxiliar = CType(MyBase.Clone,DS_Auxiliar)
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
            If (Not (ds.Tables("SOL_INFRAESTRUCTURA_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_INFRAESTRUCTURA_CARGADataTable(ds.Tables("SOL_INFRAESTRUCTURA_CARGA")))
            End If
            If (Not (ds.Tables("SOL_INFRA_VIAJES")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_INFRA_VIAJESDataTable(ds.Tables("SOL_INFRA_VIAJES")))
            End If
            If (Not (ds.Tables("SOL_INFRAESTRUCTURA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_INFRAESTRUCTURADataTable(ds.Tables("SOL_INFRAESTRUCTURA")))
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
        Me.tableSOL_INFRAESTRUCTURA_CARGA = CType(MyBase.Tables("SOL_INFRAESTRUCTURA_CARGA"),SOL_INFRAESTRUCTURA_CARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_INFRAESTRUCTURA_CARGA) Is Nothing) Then
                Me.tableSOL_INFRAESTRUCTURA_CARGA.InitVars
            End If
        End If
        Me.tableSOL_INFRA_VIAJES = CType(MyBase.Tables("SOL_INFRA_VIAJES"),SOL_INFRA_VIAJESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_INFRA_VIAJES) Is Nothing) Then
                Me.tableSOL_INFRA_VIAJES.InitVars
            End If
        End If
        Me.tableSOL_INFRAESTRUCTURA = CType(MyBase.Tables("SOL_INFRAESTRUCTURA"),SOL_INFRAESTRUCTURADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_INFRAESTRUCTURA) Is Nothing) Then
                Me.tableSOL_INFRAESTRUCTURA.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_Auxiliar"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_Auxiliar.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSOL_INFRAESTRUCTURA_CARGA = New SOL_INFRAESTRUCTURA_CARGADataTable()
        MyBase.Tables.Add(Me.tableSOL_INFRAESTRUCTURA_CARGA)
        Me.tableSOL_INFRA_VIAJES = New SOL_INFRA_VIAJESDataTable()
        MyBase.Tables.Add(Me.tableSOL_INFRA_VIAJES)
        Me.tableSOL_INFRAESTRUCTURA = New SOL_INFRAESTRUCTURADataTable()
        MyBase.Tables.Add(Me.tableSOL_INFRAESTRUCTURA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOL_INFRAESTRUCTURA_CARGA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOL_INFRA_VIAJES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOL_INFRAESTRUCTURA() As Boolean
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
        Dim ds As DS_Auxiliar = New DS_Auxiliar()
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
    
    Public Delegate Sub SOL_INFRAESTRUCTURA_CARGARowChangeEventHandler(ByVal sender As Object, ByVal e As SOL_INFRAESTRUCTURA_CARGARowChangeEvent)
    
    Public Delegate Sub SOL_INFRA_VIAJESRowChangeEventHandler(ByVal sender As Object, ByVal e As SOL_INFRA_VIAJESRowChangeEvent)
    
    Public Delegate Sub SOL_INFRAESTRUCTURARowChangeEventHandler(ByVal sender As Object, ByVal e As SOL_INFRAESTRUCTURARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SOL_INFRAESTRUCTURA_CARGADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDSOLINFRA As Global.System.Data.DataColumn
        
        Private columnNID As Global.System.Data.DataColumn
        
        Private columnPRODUCTO As Global.System.Data.DataColumn
        
        Private columnEMBALAJE As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnAREA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOL_INFRAESTRUCTURA_CARGA"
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
        Public ReadOnly Property NIDSOLINFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDSOLINFRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAREA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOL_INFRAESTRUCTURA_CARGARow
            Get
                Return CType(Me.Rows(index),SOL_INFRAESTRUCTURA_CARGARow)
            End Get
        End Property
        
        Public Event SOL_INFRAESTRUCTURA_CARGARowChanging As SOL_INFRAESTRUCTURA_CARGARowChangeEventHandler
        
        Public Event SOL_INFRAESTRUCTURA_CARGARowChanged As SOL_INFRAESTRUCTURA_CARGARowChangeEventHandler
        
        Public Event SOL_INFRAESTRUCTURA_CARGARowDeleting As SOL_INFRAESTRUCTURA_CARGARowChangeEventHandler
        
        Public Event SOL_INFRAESTRUCTURA_CARGARowDeleted As SOL_INFRAESTRUCTURA_CARGARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOL_INFRAESTRUCTURA_CARGARow(ByVal row As SOL_INFRAESTRUCTURA_CARGARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOL_INFRAESTRUCTURA_CARGARow(ByVal NIDSOLINFRA As Decimal, ByVal NID As Decimal, ByVal PRODUCTO As String, ByVal EMBALAJE As String, ByVal TONELADAS As String, ByVal AREA As String) As SOL_INFRAESTRUCTURA_CARGARow
            Dim rowSOL_INFRAESTRUCTURA_CARGARow As SOL_INFRAESTRUCTURA_CARGARow = CType(Me.NewRow,SOL_INFRAESTRUCTURA_CARGARow)
            Dim columnValuesArray() As Object = New Object() {NIDSOLINFRA, NID, PRODUCTO, EMBALAJE, TONELADAS, AREA}
            rowSOL_INFRAESTRUCTURA_CARGARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOL_INFRAESTRUCTURA_CARGARow)
            Return rowSOL_INFRAESTRUCTURA_CARGARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOL_INFRAESTRUCTURA_CARGADataTable = CType(MyBase.Clone,SOL_INFRAESTRUCTURA_CARGADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOL_INFRAESTRUCTURA_CARGADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDSOLINFRA = MyBase.Columns("NIDSOLINFRA")
            Me.columnNID = MyBase.Columns("NID")
            Me.columnPRODUCTO = MyBase.Columns("PRODUCTO")
            Me.columnEMBALAJE = MyBase.Columns("EMBALAJE")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnAREA = MyBase.Columns("AREA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDSOLINFRA = New Global.System.Data.DataColumn("NIDSOLINFRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDSOLINFRA)
            Me.columnNID = New Global.System.Data.DataColumn("NID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID)
            Me.columnPRODUCTO = New Global.System.Data.DataColumn("PRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTO)
            Me.columnEMBALAJE = New Global.System.Data.DataColumn("EMBALAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBALAJE)
            Me.columnTONELADAS = New Global.System.Data.DataColumn("TONELADAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONELADAS)
            Me.columnAREA = New Global.System.Data.DataColumn("AREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA)
            Me.columnNIDSOLINFRA.AllowDBNull = false
            Me.columnNID.AllowDBNull = false
            Me.columnPRODUCTO.MaxLength = 100
            Me.columnEMBALAJE.MaxLength = 100
            Me.columnTONELADAS.MaxLength = 100
            Me.columnAREA.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOL_INFRAESTRUCTURA_CARGARow() As SOL_INFRAESTRUCTURA_CARGARow
            Return CType(Me.NewRow,SOL_INFRAESTRUCTURA_CARGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOL_INFRAESTRUCTURA_CARGARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOL_INFRAESTRUCTURA_CARGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOL_INFRAESTRUCTURA_CARGARowChangedEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURA_CARGARowChanged(Me, New SOL_INFRAESTRUCTURA_CARGARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURA_CARGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOL_INFRAESTRUCTURA_CARGARowChangingEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURA_CARGARowChanging(Me, New SOL_INFRAESTRUCTURA_CARGARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURA_CARGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOL_INFRAESTRUCTURA_CARGARowDeletedEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURA_CARGARowDeleted(Me, New SOL_INFRAESTRUCTURA_CARGARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURA_CARGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOL_INFRAESTRUCTURA_CARGARowDeletingEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURA_CARGARowDeleting(Me, New SOL_INFRAESTRUCTURA_CARGARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURA_CARGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOL_INFRAESTRUCTURA_CARGARow(ByVal row As SOL_INFRAESTRUCTURA_CARGARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Auxiliar = New DS_Auxiliar()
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
            attribute2.FixedValue = "SOL_INFRAESTRUCTURA_CARGADataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SOL_INFRA_VIAJESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVIAJE As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnNAVIERA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOL_INFRA_VIAJES"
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
        Public ReadOnly Property VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVIERA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOL_INFRA_VIAJESRow
            Get
                Return CType(Me.Rows(index),SOL_INFRA_VIAJESRow)
            End Get
        End Property
        
        Public Event SOL_INFRA_VIAJESRowChanging As SOL_INFRA_VIAJESRowChangeEventHandler
        
        Public Event SOL_INFRA_VIAJESRowChanged As SOL_INFRA_VIAJESRowChangeEventHandler
        
        Public Event SOL_INFRA_VIAJESRowDeleting As SOL_INFRA_VIAJESRowChangeEventHandler
        
        Public Event SOL_INFRA_VIAJESRowDeleted As SOL_INFRA_VIAJESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOL_INFRA_VIAJESRow(ByVal row As SOL_INFRA_VIAJESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOL_INFRA_VIAJESRow(ByVal VIAJE As String, ByVal BUQUE As String, ByVal NAVIERA As String) As SOL_INFRA_VIAJESRow
            Dim rowSOL_INFRA_VIAJESRow As SOL_INFRA_VIAJESRow = CType(Me.NewRow,SOL_INFRA_VIAJESRow)
            Dim columnValuesArray() As Object = New Object() {VIAJE, BUQUE, NAVIERA}
            rowSOL_INFRA_VIAJESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOL_INFRA_VIAJESRow)
            Return rowSOL_INFRA_VIAJESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOL_INFRA_VIAJESDataTable = CType(MyBase.Clone,SOL_INFRA_VIAJESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOL_INFRA_VIAJESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVIAJE = MyBase.Columns("VIAJE")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVIAJE = New Global.System.Data.DataColumn("VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIAJE)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOL_INFRA_VIAJESRow() As SOL_INFRA_VIAJESRow
            Return CType(Me.NewRow,SOL_INFRA_VIAJESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOL_INFRA_VIAJESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOL_INFRA_VIAJESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOL_INFRA_VIAJESRowChangedEvent) Is Nothing) Then
                RaiseEvent SOL_INFRA_VIAJESRowChanged(Me, New SOL_INFRA_VIAJESRowChangeEvent(CType(e.Row,SOL_INFRA_VIAJESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOL_INFRA_VIAJESRowChangingEvent) Is Nothing) Then
                RaiseEvent SOL_INFRA_VIAJESRowChanging(Me, New SOL_INFRA_VIAJESRowChangeEvent(CType(e.Row,SOL_INFRA_VIAJESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOL_INFRA_VIAJESRowDeletedEvent) Is Nothing) Then
                RaiseEvent SOL_INFRA_VIAJESRowDeleted(Me, New SOL_INFRA_VIAJESRowChangeEvent(CType(e.Row,SOL_INFRA_VIAJESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOL_INFRA_VIAJESRowDeletingEvent) Is Nothing) Then
                RaiseEvent SOL_INFRA_VIAJESRowDeleting(Me, New SOL_INFRA_VIAJESRowChangeEvent(CType(e.Row,SOL_INFRA_VIAJESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOL_INFRA_VIAJESRow(ByVal row As SOL_INFRA_VIAJESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Auxiliar = New DS_Auxiliar()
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
            attribute2.FixedValue = "SOL_INFRA_VIAJESDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SOL_INFRAESTRUCTURADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDDOCUMENTO As Global.System.Data.DataColumn
        
        Private columnNID As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnPDIA As Global.System.Data.DataColumn
        
        Private columnPMES As Global.System.Data.DataColumn
        
        Private columnPANIO As Global.System.Data.DataColumn
        
        Private columnNOMNAVIERA As Global.System.Data.DataColumn
        
        Private columnDOMICILIONAVIERA As Global.System.Data.DataColumn
        
        Private columnRESPONSABLENAVIERA As Global.System.Data.DataColumn
        
        Private columnREPRESENTANTE As Global.System.Data.DataColumn
        
        Private columnPERSONALIDAD As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnBANDERA As Global.System.Data.DataColumn
        
        Private columnESLORA As Global.System.Data.DataColumn
        
        Private columnTRB As Global.System.Data.DataColumn
        
        Private columnIMPO As Global.System.Data.DataColumn
        
        Private columnEXPO As Global.System.Data.DataColumn
        
        Private columnIMPOCARGA As Global.System.Data.DataColumn
        
        Private columnEXPOCARGA As Global.System.Data.DataColumn
        
        Private columnTONIMPO As Global.System.Data.DataColumn
        
        Private columnTONEXPO As Global.System.Data.DataColumn
        
        Private columnUNIDIMPO As Global.System.Data.DataColumn
        
        Private columnUNIDEXPO As Global.System.Data.DataColumn
        
        Private columnETA As Global.System.Data.DataColumn
        
        Private columnHETA As Global.System.Data.DataColumn
        
        Private columnPASAJEROS As Global.System.Data.DataColumn
        
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnPRODUCTIVIDAD As Global.System.Data.DataColumn
        
        Private columnESTADIA As Global.System.Data.DataColumn
        
        Private columnETF As Global.System.Data.DataColumn
        
        Private columnHETF As Global.System.Data.DataColumn
        
        Private columnTURISTICO As Global.System.Data.DataColumn
        
        Private columnPUERTOFIJO As Global.System.Data.DataColumn
        
        Private columnPUERTOVARIABLE As Global.System.Data.DataColumn
        
        Private columnCUOTADIARIA As Global.System.Data.DataColumn
        
        Private columnATRAQNOESP As Global.System.Data.DataColumn
        
        Private columnATRAQESP As Global.System.Data.DataColumn
        
        Private columnMUELLAJE As Global.System.Data.DataColumn
        
        Private columnEMBARQUE As Global.System.Data.DataColumn
        
        Private columnMONEDA As Global.System.Data.DataColumn
        
        Private columnLEGALES As Global.System.Data.DataColumn
        
        Private columnNIDEMPRESA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOL_INFRAESTRUCTURA"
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
        Public ReadOnly Property NIDDOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDDOCUMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PMESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PANIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPANIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMICILIONAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMICILIONAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RESPONSABLENAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESPONSABLENAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPRESENTANTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPRESENTANTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PERSONALIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONALIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANDERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANDERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESLORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESLORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPOCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPOCARGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPOCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPOCARGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIDIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIDIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIDEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIDEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASAJEROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASAJEROS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRODUCTIVIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTIVIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TURISTICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURISTICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOFIJOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTOFIJO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOVARIABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTOVARIABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUOTADIARIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUOTADIARIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATRAQNOESPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATRAQNOESP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATRAQESPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATRAQESP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBARQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBARQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONEDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LEGALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLEGALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDEMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDEMPRESA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOL_INFRAESTRUCTURARow
            Get
                Return CType(Me.Rows(index),SOL_INFRAESTRUCTURARow)
            End Get
        End Property
        
        Public Event SOL_INFRAESTRUCTURARowChanging As SOL_INFRAESTRUCTURARowChangeEventHandler
        
        Public Event SOL_INFRAESTRUCTURARowChanged As SOL_INFRAESTRUCTURARowChangeEventHandler
        
        Public Event SOL_INFRAESTRUCTURARowDeleting As SOL_INFRAESTRUCTURARowChangeEventHandler
        
        Public Event SOL_INFRAESTRUCTURARowDeleted As SOL_INFRAESTRUCTURARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOL_INFRAESTRUCTURARow(ByVal row As SOL_INFRAESTRUCTURARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOL_INFRAESTRUCTURARow(ByVal NIDDOCUMENTO As Decimal, ByVal NID As Decimal, ByVal VID As Decimal, ByVal PDIA As String, ByVal PMES As String, ByVal PANIO As String, ByVal NOMNAVIERA As String, ByVal DOMICILIONAVIERA As String, ByVal RESPONSABLENAVIERA As String, ByVal REPRESENTANTE As String, ByVal PERSONALIDAD As String, ByVal BUQUE As String, ByVal BANDERA As String, ByVal ESLORA As String, ByVal TRB As String, ByVal IMPO As String, ByVal EXPO As String, ByVal IMPOCARGA As String, ByVal EXPOCARGA As String, ByVal TONIMPO As String, ByVal TONEXPO As String, ByVal UNIDIMPO As String, ByVal UNIDEXPO As String, ByVal ETA As String, ByVal HETA As String, ByVal PASAJEROS As String, ByVal MUELLE As String, ByVal PRODUCTIVIDAD As String, ByVal ESTADIA As String, ByVal ETF As String, ByVal HETF As String, ByVal TURISTICO As String, ByVal PUERTOFIJO As String, ByVal PUERTOVARIABLE As String, ByVal CUOTADIARIA As String, ByVal ATRAQNOESP As String, ByVal ATRAQESP As String, ByVal MUELLAJE As String, ByVal EMBARQUE As String, ByVal MONEDA As String, ByVal LEGALES As String, ByVal NIDEMPRESA As Decimal) As SOL_INFRAESTRUCTURARow
            Dim rowSOL_INFRAESTRUCTURARow As SOL_INFRAESTRUCTURARow = CType(Me.NewRow,SOL_INFRAESTRUCTURARow)
            Dim columnValuesArray() As Object = New Object() {NIDDOCUMENTO, NID, VID, PDIA, PMES, PANIO, NOMNAVIERA, DOMICILIONAVIERA, RESPONSABLENAVIERA, REPRESENTANTE, PERSONALIDAD, BUQUE, BANDERA, ESLORA, TRB, IMPO, EXPO, IMPOCARGA, EXPOCARGA, TONIMPO, TONEXPO, UNIDIMPO, UNIDEXPO, ETA, HETA, PASAJEROS, MUELLE, PRODUCTIVIDAD, ESTADIA, ETF, HETF, TURISTICO, PUERTOFIJO, PUERTOVARIABLE, CUOTADIARIA, ATRAQNOESP, ATRAQESP, MUELLAJE, EMBARQUE, MONEDA, LEGALES, NIDEMPRESA}
            rowSOL_INFRAESTRUCTURARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOL_INFRAESTRUCTURARow)
            Return rowSOL_INFRAESTRUCTURARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOL_INFRAESTRUCTURADataTable = CType(MyBase.Clone,SOL_INFRAESTRUCTURADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOL_INFRAESTRUCTURADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDDOCUMENTO = MyBase.Columns("NIDDOCUMENTO")
            Me.columnNID = MyBase.Columns("NID")
            Me.columnVID = MyBase.Columns("VID")
            Me.columnPDIA = MyBase.Columns("PDIA")
            Me.columnPMES = MyBase.Columns("PMES")
            Me.columnPANIO = MyBase.Columns("PANIO")
            Me.columnNOMNAVIERA = MyBase.Columns("NOMNAVIERA")
            Me.columnDOMICILIONAVIERA = MyBase.Columns("DOMICILIONAVIERA")
            Me.columnRESPONSABLENAVIERA = MyBase.Columns("RESPONSABLENAVIERA")
            Me.columnREPRESENTANTE = MyBase.Columns("REPRESENTANTE")
            Me.columnPERSONALIDAD = MyBase.Columns("PERSONALIDAD")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnBANDERA = MyBase.Columns("BANDERA")
            Me.columnESLORA = MyBase.Columns("ESLORA")
            Me.columnTRB = MyBase.Columns("TRB")
            Me.columnIMPO = MyBase.Columns("IMPO")
            Me.columnEXPO = MyBase.Columns("EXPO")
            Me.columnIMPOCARGA = MyBase.Columns("IMPOCARGA")
            Me.columnEXPOCARGA = MyBase.Columns("EXPOCARGA")
            Me.columnTONIMPO = MyBase.Columns("TONIMPO")
            Me.columnTONEXPO = MyBase.Columns("TONEXPO")
            Me.columnUNIDIMPO = MyBase.Columns("UNIDIMPO")
            Me.columnUNIDEXPO = MyBase.Columns("UNIDEXPO")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnHETA = MyBase.Columns("HETA")
            Me.columnPASAJEROS = MyBase.Columns("PASAJEROS")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnPRODUCTIVIDAD = MyBase.Columns("PRODUCTIVIDAD")
            Me.columnESTADIA = MyBase.Columns("ESTADIA")
            Me.columnETF = MyBase.Columns("ETF")
            Me.columnHETF = MyBase.Columns("HETF")
            Me.columnTURISTICO = MyBase.Columns("TURISTICO")
            Me.columnPUERTOFIJO = MyBase.Columns("PUERTOFIJO")
            Me.columnPUERTOVARIABLE = MyBase.Columns("PUERTOVARIABLE")
            Me.columnCUOTADIARIA = MyBase.Columns("CUOTADIARIA")
            Me.columnATRAQNOESP = MyBase.Columns("ATRAQNOESP")
            Me.columnATRAQESP = MyBase.Columns("ATRAQESP")
            Me.columnMUELLAJE = MyBase.Columns("MUELLAJE")
            Me.columnEMBARQUE = MyBase.Columns("EMBARQUE")
            Me.columnMONEDA = MyBase.Columns("MONEDA")
            Me.columnLEGALES = MyBase.Columns("LEGALES")
            Me.columnNIDEMPRESA = MyBase.Columns("NIDEMPRESA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDDOCUMENTO = New Global.System.Data.DataColumn("NIDDOCUMENTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDDOCUMENTO)
            Me.columnNID = New Global.System.Data.DataColumn("NID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnPDIA = New Global.System.Data.DataColumn("PDIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDIA)
            Me.columnPMES = New Global.System.Data.DataColumn("PMES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMES)
            Me.columnPANIO = New Global.System.Data.DataColumn("PANIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPANIO)
            Me.columnNOMNAVIERA = New Global.System.Data.DataColumn("NOMNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMNAVIERA)
            Me.columnDOMICILIONAVIERA = New Global.System.Data.DataColumn("DOMICILIONAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMICILIONAVIERA)
            Me.columnRESPONSABLENAVIERA = New Global.System.Data.DataColumn("RESPONSABLENAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESPONSABLENAVIERA)
            Me.columnREPRESENTANTE = New Global.System.Data.DataColumn("REPRESENTANTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPRESENTANTE)
            Me.columnPERSONALIDAD = New Global.System.Data.DataColumn("PERSONALIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONALIDAD)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnBANDERA = New Global.System.Data.DataColumn("BANDERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANDERA)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESLORA)
            Me.columnTRB = New Global.System.Data.DataColumn("TRB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRB)
            Me.columnIMPO = New Global.System.Data.DataColumn("IMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO)
            Me.columnEXPO = New Global.System.Data.DataColumn("EXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPO)
            Me.columnIMPOCARGA = New Global.System.Data.DataColumn("IMPOCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPOCARGA)
            Me.columnEXPOCARGA = New Global.System.Data.DataColumn("EXPOCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPOCARGA)
            Me.columnTONIMPO = New Global.System.Data.DataColumn("TONIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONIMPO)
            Me.columnTONEXPO = New Global.System.Data.DataColumn("TONEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONEXPO)
            Me.columnUNIDIMPO = New Global.System.Data.DataColumn("UNIDIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIDIMPO)
            Me.columnUNIDEXPO = New Global.System.Data.DataColumn("UNIDEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIDEXPO)
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnHETA = New Global.System.Data.DataColumn("HETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHETA)
            Me.columnPASAJEROS = New Global.System.Data.DataColumn("PASAJEROS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASAJEROS)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnPRODUCTIVIDAD = New Global.System.Data.DataColumn("PRODUCTIVIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTIVIDAD)
            Me.columnESTADIA = New Global.System.Data.DataColumn("ESTADIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADIA)
            Me.columnETF = New Global.System.Data.DataColumn("ETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETF)
            Me.columnHETF = New Global.System.Data.DataColumn("HETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHETF)
            Me.columnTURISTICO = New Global.System.Data.DataColumn("TURISTICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURISTICO)
            Me.columnPUERTOFIJO = New Global.System.Data.DataColumn("PUERTOFIJO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTOFIJO)
            Me.columnPUERTOVARIABLE = New Global.System.Data.DataColumn("PUERTOVARIABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTOVARIABLE)
            Me.columnCUOTADIARIA = New Global.System.Data.DataColumn("CUOTADIARIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUOTADIARIA)
            Me.columnATRAQNOESP = New Global.System.Data.DataColumn("ATRAQNOESP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATRAQNOESP)
            Me.columnATRAQESP = New Global.System.Data.DataColumn("ATRAQESP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATRAQESP)
            Me.columnMUELLAJE = New Global.System.Data.DataColumn("MUELLAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLAJE)
            Me.columnEMBARQUE = New Global.System.Data.DataColumn("EMBARQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBARQUE)
            Me.columnMONEDA = New Global.System.Data.DataColumn("MONEDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEDA)
            Me.columnLEGALES = New Global.System.Data.DataColumn("LEGALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLEGALES)
            Me.columnNIDEMPRESA = New Global.System.Data.DataColumn("NIDEMPRESA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDEMPRESA)
            Me.columnNIDDOCUMENTO.AllowDBNull = false
            Me.columnNID.AllowDBNull = false
            Me.columnVID.AllowDBNull = false
            Me.columnPDIA.MaxLength = 2
            Me.columnPMES.MaxLength = 15
            Me.columnPANIO.MaxLength = 4
            Me.columnNOMNAVIERA.MaxLength = 100
            Me.columnDOMICILIONAVIERA.MaxLength = 150
            Me.columnRESPONSABLENAVIERA.MaxLength = 100
            Me.columnREPRESENTANTE.MaxLength = 100
            Me.columnPERSONALIDAD.MaxLength = 250
            Me.columnBUQUE.MaxLength = 100
            Me.columnBANDERA.MaxLength = 100
            Me.columnESLORA.MaxLength = 25
            Me.columnTRB.MaxLength = 25
            Me.columnIMPO.MaxLength = 25
            Me.columnEXPO.MaxLength = 25
            Me.columnIMPOCARGA.MaxLength = 100
            Me.columnEXPOCARGA.MaxLength = 100
            Me.columnTONIMPO.MaxLength = 25
            Me.columnTONEXPO.MaxLength = 25
            Me.columnUNIDIMPO.MaxLength = 25
            Me.columnUNIDEXPO.MaxLength = 25
            Me.columnETA.MaxLength = 25
            Me.columnHETA.MaxLength = 10
            Me.columnPASAJEROS.MaxLength = 10
            Me.columnMUELLE.MaxLength = 50
            Me.columnPRODUCTIVIDAD.MaxLength = 100
            Me.columnESTADIA.MaxLength = 10
            Me.columnETF.MaxLength = 25
            Me.columnHETF.MaxLength = 10
            Me.columnTURISTICO.MaxLength = 50
            Me.columnPUERTOFIJO.MaxLength = 25
            Me.columnPUERTOVARIABLE.MaxLength = 25
            Me.columnCUOTADIARIA.MaxLength = 25
            Me.columnATRAQNOESP.MaxLength = 25
            Me.columnATRAQESP.MaxLength = 25
            Me.columnMUELLAJE.MaxLength = 25
            Me.columnEMBARQUE.MaxLength = 25
            Me.columnMONEDA.MaxLength = 25
            Me.columnLEGALES.MaxLength = 2147483647
            Me.columnNIDEMPRESA.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOL_INFRAESTRUCTURARow() As SOL_INFRAESTRUCTURARow
            Return CType(Me.NewRow,SOL_INFRAESTRUCTURARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOL_INFRAESTRUCTURARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOL_INFRAESTRUCTURARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOL_INFRAESTRUCTURARowChangedEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURARowChanged(Me, New SOL_INFRAESTRUCTURARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOL_INFRAESTRUCTURARowChangingEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURARowChanging(Me, New SOL_INFRAESTRUCTURARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOL_INFRAESTRUCTURARowDeletedEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURARowDeleted(Me, New SOL_INFRAESTRUCTURARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOL_INFRAESTRUCTURARowDeletingEvent) Is Nothing) Then
                RaiseEvent SOL_INFRAESTRUCTURARowDeleting(Me, New SOL_INFRAESTRUCTURARowChangeEvent(CType(e.Row,SOL_INFRAESTRUCTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOL_INFRAESTRUCTURARow(ByVal row As SOL_INFRAESTRUCTURARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Auxiliar = New DS_Auxiliar()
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
            attribute2.FixedValue = "SOL_INFRAESTRUCTURADataTable"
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
    Public Class SOL_INFRAESTRUCTURA_CARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_INFRAESTRUCTURA_CARGA As SOL_INFRAESTRUCTURA_CARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOL_INFRAESTRUCTURA_CARGA = CType(Me.Table,SOL_INFRAESTRUCTURA_CARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDSOLINFRA() As Decimal
            Get
                Return CType(Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.NIDSOLINFRAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.NIDSOLINFRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As Decimal
            Get
                Return CType(Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.NIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.PRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO' de la tabla 'SOL_INFRAESTRUCTURA_CARGA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJE' de la tabla 'SOL_INFRAESTRUCTURA_CARGA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'SOL_INFRAESTRUCTURA_CARGA' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AREA' de la tabla 'SOL_INFRAESTRUCTURA_CARGA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.AREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA_CARGA.PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRODUCTONull()
            Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA_CARGA.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENull()
            Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA_CARGA.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAREANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA_CARGA.AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAREANull()
            Me(Me.tableSOL_INFRAESTRUCTURA_CARGA.AREAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOL_INFRA_VIAJESRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_INFRA_VIAJES As SOL_INFRA_VIAJESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOL_INFRA_VIAJES = CType(Me.Table,SOL_INFRA_VIAJESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRA_VIAJES.VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIAJE' de la tabla 'SOL_INFRA_VIAJES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRA_VIAJES.VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRA_VIAJES.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'SOL_INFRA_VIAJES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRA_VIAJES.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRA_VIAJES.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'SOL_INFRA_VIAJES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRA_VIAJES.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRA_VIAJES.VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJENull()
            Me(Me.tableSOL_INFRA_VIAJES.VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRA_VIAJES.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableSOL_INFRA_VIAJES.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRA_VIAJES.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableSOL_INFRA_VIAJES.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOL_INFRAESTRUCTURARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_INFRAESTRUCTURA As SOL_INFRAESTRUCTURADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOL_INFRAESTRUCTURA = CType(Me.Table,SOL_INFRAESTRUCTURADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDDOCUMENTO() As Decimal
            Get
                Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.NIDDOCUMENTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.NIDDOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As Decimal
            Get
                Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.NIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As Decimal
            Get
                Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.VIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PDIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PDIA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PDIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PMES() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PMESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PMES' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PMESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PANIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PANIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PANIO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PANIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.NOMNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMNAVIERA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.NOMNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMICILIONAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.DOMICILIONAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DOMICILIONAVIERA' de la tabla 'SOL_INFRAESTRUCTURA' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.DOMICILIONAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RESPONSABLENAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.RESPONSABLENAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RESPONSABLENAVIERA' de la tabla 'SOL_INFRAESTRUCTURA' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.RESPONSABLENAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPRESENTANTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.REPRESENTANTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REPRESENTANTE' de la tabla 'SOL_INFRAESTRUCTURA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.REPRESENTANTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERSONALIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PERSONALIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PERSONALIDAD' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PERSONALIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANDERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.BANDERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BANDERA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.BANDERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRB() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.TRBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRB' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.TRBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.IMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.IMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.EXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.EXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPOCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.IMPOCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPOCARGA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.IMPOCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPOCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.EXPOCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPOCARGA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.EXPOCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.TONIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONIMPO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e) _
                            
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.TONIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.TONEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONEXPO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e) _
                            
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.TONEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIDIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.UNIDIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UNIDIMPO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e) _
                            
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.UNIDIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIDEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.UNIDEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UNIDEXPO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e) _
                            
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.UNIDEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.ETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ETA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.HETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.HETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASAJEROS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PASAJEROSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PASAJEROS' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e _
                                )
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PASAJEROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRODUCTIVIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PRODUCTIVIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTIVIDAD' de la tabla 'SOL_INFRAESTRUCTURA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PRODUCTIVIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.ESTADIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADIA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e _
                                )
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.ESTADIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.ETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ETF' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.ETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.HETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETF' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.HETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TURISTICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.TURISTICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TURISTICO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e _
                                )
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.TURISTICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTOFIJO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PUERTOFIJOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTOFIJO' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PUERTOFIJOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTOVARIABLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.PUERTOVARIABLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTOVARIABLE' de la tabla 'SOL_INFRAESTRUCTURA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.PUERTOVARIABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUOTADIARIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.CUOTADIARIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CUOTADIARIA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.CUOTADIARIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATRAQNOESP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.ATRAQNOESPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ATRAQNOESP' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.ATRAQNOESPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATRAQESP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.ATRAQESPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ATRAQESP' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e _
                                )
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.ATRAQESPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.MUELLAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLAJE' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e _
                                )
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.MUELLAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBARQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.EMBARQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBARQUE' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e _
                                )
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.EMBARQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.MONEDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MONEDA' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.MONEDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LEGALES() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.LEGALESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LEGALES' de la tabla 'SOL_INFRAESTRUCTURA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.LEGALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Return CType(Me(Me.tableSOL_INFRAESTRUCTURA.NIDEMPRESAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOL_INFRAESTRUCTURA.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDIANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PDIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDIANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PDIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPMESNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PMESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPMESNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PMESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPANIONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PANIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPANIONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PANIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.NOMNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMNAVIERANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.NOMNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOMICILIONAVIERANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.DOMICILIONAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOMICILIONAVIERANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.DOMICILIONAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRESPONSABLENAVIERANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.RESPONSABLENAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRESPONSABLENAVIERANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.RESPONSABLENAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREPRESENTANTENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.REPRESENTANTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREPRESENTANTENull()
            Me(Me.tableSOL_INFRAESTRUCTURA.REPRESENTANTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPERSONALIDADNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PERSONALIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPERSONALIDADNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PERSONALIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableSOL_INFRAESTRUCTURA.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANDERANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.BANDERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANDERANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.BANDERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRBNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.TRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRBNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.TRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.IMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.IMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.EXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.EXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPOCARGANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.IMPOCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPOCARGANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.IMPOCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPOCARGANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.EXPOCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPOCARGANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.EXPOCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONIMPONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.TONIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONIMPONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.TONIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONEXPONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.TONEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONEXPONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.TONEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNIDIMPONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.UNIDIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNIDIMPONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.UNIDIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNIDEXPONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.UNIDEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNIDEXPONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.UNIDEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.HETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.HETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPASAJEROSNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PASAJEROSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPASAJEROSNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PASAJEROSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableSOL_INFRAESTRUCTURA.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRODUCTIVIDADNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PRODUCTIVIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRODUCTIVIDADNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PRODUCTIVIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADIANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.ESTADIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADIANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.ESTADIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETFNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.ETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETFNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.ETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETFNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.HETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETFNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.HETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTURISTICONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.TURISTICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTURISTICONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.TURISTICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTOFIJONull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PUERTOFIJOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTOFIJONull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PUERTOFIJOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTOVARIABLENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.PUERTOVARIABLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTOVARIABLENull()
            Me(Me.tableSOL_INFRAESTRUCTURA.PUERTOVARIABLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUOTADIARIANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.CUOTADIARIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUOTADIARIANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.CUOTADIARIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATRAQNOESPNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.ATRAQNOESPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATRAQNOESPNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.ATRAQNOESPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATRAQESPNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.ATRAQESPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATRAQESPNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.ATRAQESPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLAJENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.MUELLAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLAJENull()
            Me(Me.tableSOL_INFRAESTRUCTURA.MUELLAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBARQUENull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.EMBARQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBARQUENull()
            Me(Me.tableSOL_INFRAESTRUCTURA.EMBARQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEDANull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.MONEDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEDANull()
            Me(Me.tableSOL_INFRAESTRUCTURA.MONEDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLEGALESNull() As Boolean
            Return Me.IsNull(Me.tableSOL_INFRAESTRUCTURA.LEGALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLEGALESNull()
            Me(Me.tableSOL_INFRAESTRUCTURA.LEGALESColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOL_INFRAESTRUCTURA_CARGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SOL_INFRAESTRUCTURA_CARGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SOL_INFRAESTRUCTURA_CARGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SOL_INFRAESTRUCTURA_CARGARow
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
    Public Class SOL_INFRA_VIAJESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SOL_INFRA_VIAJESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SOL_INFRA_VIAJESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SOL_INFRA_VIAJESRow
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
    Public Class SOL_INFRAESTRUCTURARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SOL_INFRAESTRUCTURARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SOL_INFRAESTRUCTURARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SOL_INFRAESTRUCTURARow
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
