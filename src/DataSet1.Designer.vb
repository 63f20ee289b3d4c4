'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablequ_bedehkaran As qu_bedehkaranDataTable
    
    Private tabletbl_hazine As tbl_hazineDataTable
    
    Private tabletbl_vahed_ha As tbl_vahed_haDataTable
    
    Private tableTbl_cardex As Tbl_cardexDataTable
    
    Private tabletbl_heyat_modire As tbl_heyat_modireDataTable
    
    Private tablevariz_kol As variz_kolDataTable
    
    Private tablehazine_ha As hazine_haDataTable
    
    Private tableTbl_cardex1 As Tbl_cardex1DataTable
    
    Private tablecardex_kol As cardex_kolDataTable
    
    Private tabletbl_chk As tbl_chkDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("qu_bedehkaran")) Is Nothing) Then
                MyBase.Tables.Add(New qu_bedehkaranDataTable(ds.Tables("qu_bedehkaran")))
            End If
            If (Not (ds.Tables("tbl_hazine")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_hazineDataTable(ds.Tables("tbl_hazine")))
            End If
            If (Not (ds.Tables("tbl_vahed_ha")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vahed_haDataTable(ds.Tables("tbl_vahed_ha")))
            End If
            If (Not (ds.Tables("Tbl_cardex")) Is Nothing) Then
                MyBase.Tables.Add(New Tbl_cardexDataTable(ds.Tables("Tbl_cardex")))
            End If
            If (Not (ds.Tables("tbl_heyat_modire")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_heyat_modireDataTable(ds.Tables("tbl_heyat_modire")))
            End If
            If (Not (ds.Tables("variz_kol")) Is Nothing) Then
                MyBase.Tables.Add(New variz_kolDataTable(ds.Tables("variz_kol")))
            End If
            If (Not (ds.Tables("hazine_ha")) Is Nothing) Then
                MyBase.Tables.Add(New hazine_haDataTable(ds.Tables("hazine_ha")))
            End If
            If (Not (ds.Tables("Tbl_cardex1")) Is Nothing) Then
                MyBase.Tables.Add(New Tbl_cardex1DataTable(ds.Tables("Tbl_cardex1")))
            End If
            If (Not (ds.Tables("cardex_kol")) Is Nothing) Then
                MyBase.Tables.Add(New cardex_kolDataTable(ds.Tables("cardex_kol")))
            End If
            If (Not (ds.Tables("tbl_chk")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_chkDataTable(ds.Tables("tbl_chk")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qu_bedehkaran() As qu_bedehkaranDataTable
        Get
            Return Me.tablequ_bedehkaran
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_hazine() As tbl_hazineDataTable
        Get
            Return Me.tabletbl_hazine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_vahed_ha() As tbl_vahed_haDataTable
        Get
            Return Me.tabletbl_vahed_ha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbl_cardex() As Tbl_cardexDataTable
        Get
            Return Me.tableTbl_cardex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_heyat_modire() As tbl_heyat_modireDataTable
        Get
            Return Me.tabletbl_heyat_modire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property variz_kol() As variz_kolDataTable
        Get
            Return Me.tablevariz_kol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hazine_ha() As hazine_haDataTable
        Get
            Return Me.tablehazine_ha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbl_cardex1() As Tbl_cardex1DataTable
        Get
            Return Me.tableTbl_cardex1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cardex_kol() As cardex_kolDataTable
        Get
            Return Me.tablecardex_kol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_chk() As tbl_chkDataTable
        Get
            Return Me.tabletbl_chk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("qu_bedehkaran")) Is Nothing) Then
                MyBase.Tables.Add(New qu_bedehkaranDataTable(ds.Tables("qu_bedehkaran")))
            End If
            If (Not (ds.Tables("tbl_hazine")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_hazineDataTable(ds.Tables("tbl_hazine")))
            End If
            If (Not (ds.Tables("tbl_vahed_ha")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_vahed_haDataTable(ds.Tables("tbl_vahed_ha")))
            End If
            If (Not (ds.Tables("Tbl_cardex")) Is Nothing) Then
                MyBase.Tables.Add(New Tbl_cardexDataTable(ds.Tables("Tbl_cardex")))
            End If
            If (Not (ds.Tables("tbl_heyat_modire")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_heyat_modireDataTable(ds.Tables("tbl_heyat_modire")))
            End If
            If (Not (ds.Tables("variz_kol")) Is Nothing) Then
                MyBase.Tables.Add(New variz_kolDataTable(ds.Tables("variz_kol")))
            End If
            If (Not (ds.Tables("hazine_ha")) Is Nothing) Then
                MyBase.Tables.Add(New hazine_haDataTable(ds.Tables("hazine_ha")))
            End If
            If (Not (ds.Tables("Tbl_cardex1")) Is Nothing) Then
                MyBase.Tables.Add(New Tbl_cardex1DataTable(ds.Tables("Tbl_cardex1")))
            End If
            If (Not (ds.Tables("cardex_kol")) Is Nothing) Then
                MyBase.Tables.Add(New cardex_kolDataTable(ds.Tables("cardex_kol")))
            End If
            If (Not (ds.Tables("tbl_chk")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_chkDataTable(ds.Tables("tbl_chk")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablequ_bedehkaran = CType(MyBase.Tables("qu_bedehkaran"),qu_bedehkaranDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequ_bedehkaran) Is Nothing) Then
                Me.tablequ_bedehkaran.InitVars
            End If
        End If
        Me.tabletbl_hazine = CType(MyBase.Tables("tbl_hazine"),tbl_hazineDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_hazine) Is Nothing) Then
                Me.tabletbl_hazine.InitVars
            End If
        End If
        Me.tabletbl_vahed_ha = CType(MyBase.Tables("tbl_vahed_ha"),tbl_vahed_haDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_vahed_ha) Is Nothing) Then
                Me.tabletbl_vahed_ha.InitVars
            End If
        End If
        Me.tableTbl_cardex = CType(MyBase.Tables("Tbl_cardex"),Tbl_cardexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbl_cardex) Is Nothing) Then
                Me.tableTbl_cardex.InitVars
            End If
        End If
        Me.tabletbl_heyat_modire = CType(MyBase.Tables("tbl_heyat_modire"),tbl_heyat_modireDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_heyat_modire) Is Nothing) Then
                Me.tabletbl_heyat_modire.InitVars
            End If
        End If
        Me.tablevariz_kol = CType(MyBase.Tables("variz_kol"),variz_kolDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevariz_kol) Is Nothing) Then
                Me.tablevariz_kol.InitVars
            End If
        End If
        Me.tablehazine_ha = CType(MyBase.Tables("hazine_ha"),hazine_haDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehazine_ha) Is Nothing) Then
                Me.tablehazine_ha.InitVars
            End If
        End If
        Me.tableTbl_cardex1 = CType(MyBase.Tables("Tbl_cardex1"),Tbl_cardex1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbl_cardex1) Is Nothing) Then
                Me.tableTbl_cardex1.InitVars
            End If
        End If
        Me.tablecardex_kol = CType(MyBase.Tables("cardex_kol"),cardex_kolDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecardex_kol) Is Nothing) Then
                Me.tablecardex_kol.InitVars
            End If
        End If
        Me.tabletbl_chk = CType(MyBase.Tables("tbl_chk"),tbl_chkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_chk) Is Nothing) Then
                Me.tabletbl_chk.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablequ_bedehkaran = New qu_bedehkaranDataTable
        MyBase.Tables.Add(Me.tablequ_bedehkaran)
        Me.tabletbl_hazine = New tbl_hazineDataTable
        MyBase.Tables.Add(Me.tabletbl_hazine)
        Me.tabletbl_vahed_ha = New tbl_vahed_haDataTable
        MyBase.Tables.Add(Me.tabletbl_vahed_ha)
        Me.tableTbl_cardex = New Tbl_cardexDataTable
        MyBase.Tables.Add(Me.tableTbl_cardex)
        Me.tabletbl_heyat_modire = New tbl_heyat_modireDataTable
        MyBase.Tables.Add(Me.tabletbl_heyat_modire)
        Me.tablevariz_kol = New variz_kolDataTable
        MyBase.Tables.Add(Me.tablevariz_kol)
        Me.tablehazine_ha = New hazine_haDataTable
        MyBase.Tables.Add(Me.tablehazine_ha)
        Me.tableTbl_cardex1 = New Tbl_cardex1DataTable
        MyBase.Tables.Add(Me.tableTbl_cardex1)
        Me.tablecardex_kol = New cardex_kolDataTable
        MyBase.Tables.Add(Me.tablecardex_kol)
        Me.tabletbl_chk = New tbl_chkDataTable
        MyBase.Tables.Add(Me.tabletbl_chk)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializequ_bedehkaran() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_hazine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_vahed_ha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTbl_cardex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_heyat_modire() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevariz_kol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializehazine_ha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTbl_cardex1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecardex_kol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_chk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qu_bedehkaranRowChangeEventHandler(ByVal sender As Object, ByVal e As qu_bedehkaranRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_hazineRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_hazineRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_vahed_haRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_vahed_haRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Tbl_cardexRowChangeEventHandler(ByVal sender As Object, ByVal e As Tbl_cardexRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_heyat_modireRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_heyat_modireRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub variz_kolRowChangeEventHandler(ByVal sender As Object, ByVal e As variz_kolRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub hazine_haRowChangeEventHandler(ByVal sender As Object, ByVal e As hazine_haRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Tbl_cardex1RowChangeEventHandler(ByVal sender As Object, ByVal e As Tbl_cardex1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cardex_kolRowChangeEventHandler(ByVal sender As Object, ByVal e As cardex_kolRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_chkRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_chkRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qu_bedehkaranDataTable
        Inherits Global.System.Data.TypedTableBase(Of qu_bedehkaranRow)
        
        Private columnnam As Global.System.Data.DataColumn
        
        Private columntabaghe As Global.System.Data.DataColumn
        
        Private columnvahed_no As Global.System.Data.DataColumn
        
        Private columnvahed_id As Global.System.Data.DataColumn
        
        Private columnSumOfhazine As Global.System.Data.DataColumn
        
        Private columnSumOfvariz As Global.System.Data.DataColumn
        
        Private columnjam As Global.System.Data.DataColumn
        
        Private columnblock As Global.System.Data.DataColumn
        
        Private columnblock1 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qu_bedehkaranRowChanging As qu_bedehkaranRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qu_bedehkaranRowChanged As qu_bedehkaranRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qu_bedehkaranRowDeleting As qu_bedehkaranRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qu_bedehkaranRowDeleted As qu_bedehkaranRowChangeEventHandler
        
    End Class
    
End Class
