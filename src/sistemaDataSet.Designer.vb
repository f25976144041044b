'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sistemaDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class sistemaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableusuarios As usuariosDataTable
    
    Private tabletcartao As tcartaoDataTable
    
    Private tabletcontas As tcontasDataTable
    
    Private tabletestoque As testoqueDataTable
    
    Private tabletfornecedores As tfornecedoresDataTable
    
    Private tabletfuncionarios As tfuncionariosDataTable
    
    Private tabletitensdavenda As titensdavendaDataTable
    
    Private tabletprodutos As tprodutosDataTable
    
    Private tabletrecebermercadorias As trecebermercadoriasDataTable
    
    Private tabletvendas As tvendasDataTable
    
    Private tabletcontas1 As tcontas1DataTable
    
    Private tableDespesas_Anuais As Despesas_AnuaisDataTable
    
    Private tableconf As confDataTable
    
    Private tabletvendas2 As tvendas2DataTable
    
    Private tabletalivioSangria As talivioSangriaDataTable
    
    Private tableErros_ao_colar As Erros_ao_colarDataTable
    
    Private tableconf1 As conf1DataTable
    
    Private tablebanco As bancoDataTable
    
    Private relationtestoque_trecebermercadorias As Global.System.Data.DataRelation
    
    Private relationtcontas1_Despesas_Anuais As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("tcartao")) Is Nothing) Then
                MyBase.Tables.Add(New tcartaoDataTable(ds.Tables("tcartao")))
            End If
            If (Not (ds.Tables("tcontas")) Is Nothing) Then
                MyBase.Tables.Add(New tcontasDataTable(ds.Tables("tcontas")))
            End If
            If (Not (ds.Tables("testoque")) Is Nothing) Then
                MyBase.Tables.Add(New testoqueDataTable(ds.Tables("testoque")))
            End If
            If (Not (ds.Tables("tfornecedores")) Is Nothing) Then
                MyBase.Tables.Add(New tfornecedoresDataTable(ds.Tables("tfornecedores")))
            End If
            If (Not (ds.Tables("tfuncionarios")) Is Nothing) Then
                MyBase.Tables.Add(New tfuncionariosDataTable(ds.Tables("tfuncionarios")))
            End If
            If (Not (ds.Tables("titensdavenda")) Is Nothing) Then
                MyBase.Tables.Add(New titensdavendaDataTable(ds.Tables("titensdavenda")))
            End If
            If (Not (ds.Tables("tprodutos")) Is Nothing) Then
                MyBase.Tables.Add(New tprodutosDataTable(ds.Tables("tprodutos")))
            End If
            If (Not (ds.Tables("trecebermercadorias")) Is Nothing) Then
                MyBase.Tables.Add(New trecebermercadoriasDataTable(ds.Tables("trecebermercadorias")))
            End If
            If (Not (ds.Tables("tvendas")) Is Nothing) Then
                MyBase.Tables.Add(New tvendasDataTable(ds.Tables("tvendas")))
            End If
            If (Not (ds.Tables("tcontas1")) Is Nothing) Then
                MyBase.Tables.Add(New tcontas1DataTable(ds.Tables("tcontas1")))
            End If
            If (Not (ds.Tables("Despesas Anuais")) Is Nothing) Then
                MyBase.Tables.Add(New Despesas_AnuaisDataTable(ds.Tables("Despesas Anuais")))
            End If
            If (Not (ds.Tables("conf")) Is Nothing) Then
                MyBase.Tables.Add(New confDataTable(ds.Tables("conf")))
            End If
            If (Not (ds.Tables("tvendas2")) Is Nothing) Then
                MyBase.Tables.Add(New tvendas2DataTable(ds.Tables("tvendas2")))
            End If
            If (Not (ds.Tables("talivioSangria")) Is Nothing) Then
                MyBase.Tables.Add(New talivioSangriaDataTable(ds.Tables("talivioSangria")))
            End If
            If (Not (ds.Tables("Erros ao colar")) Is Nothing) Then
                MyBase.Tables.Add(New Erros_ao_colarDataTable(ds.Tables("Erros ao colar")))
            End If
            If (Not (ds.Tables("conf1")) Is Nothing) Then
                MyBase.Tables.Add(New conf1DataTable(ds.Tables("conf1")))
            End If
            If (Not (ds.Tables("banco")) Is Nothing) Then
                MyBase.Tables.Add(New bancoDataTable(ds.Tables("banco")))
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
    Public ReadOnly Property usuarios() As usuariosDataTable
        Get
            Return Me.tableusuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tcartao() As tcartaoDataTable
        Get
            Return Me.tabletcartao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tcontas() As tcontasDataTable
        Get
            Return Me.tabletcontas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property testoque() As testoqueDataTable
        Get
            Return Me.tabletestoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tfornecedores() As tfornecedoresDataTable
        Get
            Return Me.tabletfornecedores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tfuncionarios() As tfuncionariosDataTable
        Get
            Return Me.tabletfuncionarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titensdavenda() As titensdavendaDataTable
        Get
            Return Me.tabletitensdavenda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tprodutos() As tprodutosDataTable
        Get
            Return Me.tabletprodutos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trecebermercadorias() As trecebermercadoriasDataTable
        Get
            Return Me.tabletrecebermercadorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tvendas() As tvendasDataTable
        Get
            Return Me.tabletvendas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tcontas1() As tcontas1DataTable
        Get
            Return Me.tabletcontas1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Despesas_Anuais() As Despesas_AnuaisDataTable
        Get
            Return Me.tableDespesas_Anuais
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property conf() As confDataTable
        Get
            Return Me.tableconf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tvendas2() As tvendas2DataTable
        Get
            Return Me.tabletvendas2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property talivioSangria() As talivioSangriaDataTable
        Get
            Return Me.tabletalivioSangria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Erros_ao_colar() As Erros_ao_colarDataTable
        Get
            Return Me.tableErros_ao_colar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property conf1() As conf1DataTable
        Get
            Return Me.tableconf1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property banco() As bancoDataTable
        Get
            Return Me.tablebanco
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
        Dim cln As sistemaDataSet = CType(MyBase.Clone,sistemaDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("tcartao")) Is Nothing) Then
                MyBase.Tables.Add(New tcartaoDataTable(ds.Tables("tcartao")))
            End If
            If (Not (ds.Tables("tcontas")) Is Nothing) Then
                MyBase.Tables.Add(New tcontasDataTable(ds.Tables("tcontas")))
            End If
            If (Not (ds.Tables("testoque")) Is Nothing) Then
                MyBase.Tables.Add(New testoqueDataTable(ds.Tables("testoque")))
            End If
            If (Not (ds.Tables("tfornecedores")) Is Nothing) Then
                MyBase.Tables.Add(New tfornecedoresDataTable(ds.Tables("tfornecedores")))
            End If
            If (Not (ds.Tables("tfuncionarios")) Is Nothing) Then
                MyBase.Tables.Add(New tfuncionariosDataTable(ds.Tables("tfuncionarios")))
            End If
            If (Not (ds.Tables("titensdavenda")) Is Nothing) Then
                MyBase.Tables.Add(New titensdavendaDataTable(ds.Tables("titensdavenda")))
            End If
            If (Not (ds.Tables("tprodutos")) Is Nothing) Then
                MyBase.Tables.Add(New tprodutosDataTable(ds.Tables("tprodutos")))
            End If
            If (Not (ds.Tables("trecebermercadorias")) Is Nothing) Then
                MyBase.Tables.Add(New trecebermercadoriasDataTable(ds.Tables("trecebermercadorias")))
            End If
            If (Not (ds.Tables("tvendas")) Is Nothing) Then
                MyBase.Tables.Add(New tvendasDataTable(ds.Tables("tvendas")))
            End If
            If (Not (ds.Tables("tcontas1")) Is Nothing) Then
                MyBase.Tables.Add(New tcontas1DataTable(ds.Tables("tcontas1")))
            End If
            If (Not (ds.Tables("Despesas Anuais")) Is Nothing) Then
                MyBase.Tables.Add(New Despesas_AnuaisDataTable(ds.Tables("Despesas Anuais")))
            End If
            If (Not (ds.Tables("conf")) Is Nothing) Then
                MyBase.Tables.Add(New confDataTable(ds.Tables("conf")))
            End If
            If (Not (ds.Tables("tvendas2")) Is Nothing) Then
                MyBase.Tables.Add(New tvendas2DataTable(ds.Tables("tvendas2")))
            End If
            If (Not (ds.Tables("talivioSangria")) Is Nothing) Then
                MyBase.Tables.Add(New talivioSangriaDataTable(ds.Tables("talivioSangria")))
            End If
            If (Not (ds.Tables("Erros ao colar")) Is Nothing) Then
                MyBase.Tables.Add(New Erros_ao_colarDataTable(ds.Tables("Erros ao colar")))
            End If
            If (Not (ds.Tables("conf1")) Is Nothing) Then
                MyBase.Tables.Add(New conf1DataTable(ds.Tables("conf1")))
            End If
            If (Not (ds.Tables("banco")) Is Nothing) Then
                MyBase.Tables.Add(New bancoDataTable(ds.Tables("banco")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableusuarios = CType(MyBase.Tables("usuarios"),usuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuarios) Is Nothing) Then
                Me.tableusuarios.InitVars
            End If
        End If
        Me.tabletcartao = CType(MyBase.Tables("tcartao"),tcartaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletcartao) Is Nothing) Then
                Me.tabletcartao.InitVars
            End If
        End If
        Me.tabletcontas = CType(MyBase.Tables("tcontas"),tcontasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletcontas) Is Nothing) Then
                Me.tabletcontas.InitVars
            End If
        End If
        Me.tabletestoque = CType(MyBase.Tables("testoque"),testoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletestoque) Is Nothing) Then
                Me.tabletestoque.InitVars
            End If
        End If
        Me.tabletfornecedores = CType(MyBase.Tables("tfornecedores"),tfornecedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletfornecedores) Is Nothing) Then
                Me.tabletfornecedores.InitVars
            End If
        End If
        Me.tabletfuncionarios = CType(MyBase.Tables("tfuncionarios"),tfuncionariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletfuncionarios) Is Nothing) Then
                Me.tabletfuncionarios.InitVars
            End If
        End If
        Me.tabletitensdavenda = CType(MyBase.Tables("titensdavenda"),titensdavendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletitensdavenda) Is Nothing) Then
                Me.tabletitensdavenda.InitVars
            End If
        End If
        Me.tabletprodutos = CType(MyBase.Tables("tprodutos"),tprodutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletprodutos) Is Nothing) Then
                Me.tabletprodutos.InitVars
            End If
        End If
        Me.tabletrecebermercadorias = CType(MyBase.Tables("trecebermercadorias"),trecebermercadoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrecebermercadorias) Is Nothing) Then
                Me.tabletrecebermercadorias.InitVars
            End If
        End If
        Me.tabletvendas = CType(MyBase.Tables("tvendas"),tvendasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletvendas) Is Nothing) Then
                Me.tabletvendas.InitVars
            End If
        End If
        Me.tabletcontas1 = CType(MyBase.Tables("tcontas1"),tcontas1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletcontas1) Is Nothing) Then
                Me.tabletcontas1.InitVars
            End If
        End If
        Me.tableDespesas_Anuais = CType(MyBase.Tables("Despesas Anuais"),Despesas_AnuaisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDespesas_Anuais) Is Nothing) Then
                Me.tableDespesas_Anuais.InitVars
            End If
        End If
        Me.tableconf = CType(MyBase.Tables("conf"),confDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconf) Is Nothing) Then
                Me.tableconf.InitVars
            End If
        End If
        Me.tabletvendas2 = CType(MyBase.Tables("tvendas2"),tvendas2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletvendas2) Is Nothing) Then
                Me.tabletvendas2.InitVars
            End If
        End If
        Me.tabletalivioSangria = CType(MyBase.Tables("talivioSangria"),talivioSangriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletalivioSangria) Is Nothing) Then
                Me.tabletalivioSangria.InitVars
            End If
        End If
        Me.tableErros_ao_colar = CType(MyBase.Tables("Erros ao colar"),Erros_ao_colarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableErros_ao_colar) Is Nothing) Then
                Me.tableErros_ao_colar.InitVars
            End If
        End If
        Me.tableconf1 = CType(MyBase.Tables("conf1"),conf1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableconf1) Is Nothing) Then
                Me.tableconf1.InitVars
            End If
        End If
        Me.tablebanco = CType(MyBase.Tables("banco"),bancoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebanco) Is Nothing) Then
                Me.tablebanco.InitVars
            End If
        End If
        Me.relationtestoque_trecebermercadorias = Me.Relations("testoque_trecebermercadorias")
        Me.relationtcontas1_Despesas_Anuais = Me.Relations("tcontas1_Despesas Anuais")
    End Sub
    
End Class
