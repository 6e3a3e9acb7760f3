Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("directorDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class directorDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableConfiguracion As ConfiguracionDataTable
    
    Private tableDocumentacion As DocumentacionDataTable
    
    Private tableEmpresa As EmpresaDataTable
    
    Private tableEmpresas As EmpresasDataTable
    
    Private tableSCampoSIJP As SCampoSIJPDataTable
    
    Private tableSCategoria As SCategoriaDataTable
    
    Private tableSCentroCosto As SCentroCostoDataTable
    
    Private tableSConceptos As SConceptosDataTable
    
    Private tableSEmpleados As SEmpleadosDataTable
    
    Private tableSEmpleadosCampoSIJP As SEmpleadosCampoSIJPDataTable
    
    Private tableSEmpleadosConceptos As SEmpleadosConceptosDataTable
    
    Private tableSHijos As SHijosDataTable
    
    Private relationEmpresaSCampoSIJP As Global.System.Data.DataRelation
    
    Private relationEmpresaSCategoria As Global.System.Data.DataRelation
    
    Private relationEmpresaSCentroCosto As Global.System.Data.DataRelation
    
    Private relationEmpresaSConceptos As Global.System.Data.DataRelation
    
    Private relationSCategoriaSConceptos As Global.System.Data.DataRelation
    
    Private relationCategoriaEmpleados As Global.System.Data.DataRelation
    
    Private relationDocumentacionSEmpleados As Global.System.Data.DataRelation
    
    Private relationDocumentacionSEmpleados1 As Global.System.Data.DataRelation
    
    Private relationEmpresaSEmpleados As Global.System.Data.DataRelation
    
    Private relationSCentroCostoSEmpleados As Global.System.Data.DataRelation
    
    Private relationEmpresaSEmpleadosCampoSIJP As Global.System.Data.DataRelation
    
    Private relationSCampoSIJPSEmpleadosCampoSIJP As Global.System.Data.DataRelation
    
    Private relationSEmpleadosSEmpleadosCampoSIJP As Global.System.Data.DataRelation
    
    Private relationEmpresaSEmpleadosConceptos As Global.System.Data.DataRelation
    
    Private relationSConceptosSEmpleadosConceptos As Global.System.Data.DataRelation
    
    Private relationSEmpleadosSEmpleadosConceptos As Global.System.Data.DataRelation
    
    Private relationDocumentacionSHijos As Global.System.Data.DataRelation
    
    Private relationEmpleadosHijos As Global.System.Data.DataRelation
    
    Private relationEmpresaSHijos As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Configuracion")) Is Nothing) Then
                MyBase.Tables.Add(New ConfiguracionDataTable(ds.Tables("Configuracion")))
            End If
            If (Not (ds.Tables("Documentacion")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentacionDataTable(ds.Tables("Documentacion")))
            End If
            If (Not (ds.Tables("Empresa")) Is Nothing) Then
                MyBase.Tables.Add(New EmpresaDataTable(ds.Tables("Empresa")))
            End If
            If (Not (ds.Tables("Empresas")) Is Nothing) Then
                MyBase.Tables.Add(New EmpresasDataTable(ds.Tables("Empresas")))
            End If
            If (Not (ds.Tables("SCampoSIJP")) Is Nothing) Then
                MyBase.Tables.Add(New SCampoSIJPDataTable(ds.Tables("SCampoSIJP")))
            End If
            If (Not (ds.Tables("SCategoria")) Is Nothing) Then
                MyBase.Tables.Add(New SCategoriaDataTable(ds.Tables("SCategoria")))
            End If
            If (Not (ds.Tables("SCentroCosto")) Is Nothing) Then
                MyBase.Tables.Add(New SCentroCostoDataTable(ds.Tables("SCentroCosto")))
            End If
            If (Not (ds.Tables("SConceptos")) Is Nothing) Then
                MyBase.Tables.Add(New SConceptosDataTable(ds.Tables("SConceptos")))
            End If
            If (Not (ds.Tables("SEmpleados")) Is Nothing) Then
                MyBase.Tables.Add(New SEmpleadosDataTable(ds.Tables("SEmpleados")))
            End If
            If (Not (ds.Tables("SEmpleadosCampoSIJP")) Is Nothing) Then
                MyBase.Tables.Add(New SEmpleadosCampoSIJPDataTable(ds.Tables("SEmpleadosCampoSIJP")))
            End If
            If (Not (ds.Tables("SEmpleadosConceptos")) Is Nothing) Then
                MyBase.Tables.Add(New SEmpleadosConceptosDataTable(ds.Tables("SEmpleadosConceptos")))
            End If
            If (Not (ds.Tables("SHijos")) Is Nothing) Then
                MyBase.Tables.Add(New SHijosDataTable(ds.Tables("SHijos")))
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
    Public ReadOnly Property Configuracion() As ConfiguracionDataTable
        Get
            Return Me.tableConfiguracion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Documentacion() As DocumentacionDataTable
        Get
            Return Me.tableDocumentacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Empresa() As EmpresaDataTable
        Get
            Return Me.tableEmpresa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Empresas() As EmpresasDataTable
        Get
            Return Me.tableEmpresas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SCampoSIJP() As SCampoSIJPDataTable
        Get
            Return Me.tableSCampoSIJP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SCategoria() As SCategoriaDataTable
        Get
            Return Me.tableSCategoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SCentroCosto() As SCentroCostoDataTable
        Get
            Return Me.tableSCentroCosto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SConceptos() As SConceptosDataTable
        Get
            Return Me.tableSConceptos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEmpleados() As SEmpleadosDataTable
        Get
            Return Me.tableSEmpleados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEmpleadosCampoSIJP() As SEmpleadosCampoSIJPDataTable
        Get
            Return Me.tableSEmpleadosCampoSIJP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEmpleadosConceptos() As SEmpleadosConceptosDataTable
        Get
            Return Me.tableSEmpleadosConceptos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHijos() As SHijosDataTable
        Get
            Return Me.tableSHijos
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
        Dim cln As directorDataSet = CType(MyBase.Clone,directorDataSet)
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
            If (Not (ds.Tables("Configuracion")) Is Nothing) Then
                MyBase.Tables.Add(New ConfiguracionDataTable(ds.Tables("Configuracion")))
            End If
            If (Not (ds.Tables("Documentacion")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentacionDataTable(ds.Tables("Documentacion")))
            End If
            If (Not (ds.Tables("Empresa")) Is Nothing) Then
                MyBase.Tables.Add(New EmpresaDataTable(ds.Tables("Empresa")))
            End If
            If (Not (ds.Tables("Empresas")) Is Nothing) Then
                MyBase.Tables.Add(New EmpresasDataTable(ds.Tables("Empresas")))
            End If
            If (Not (ds.Tables("SCampoSIJP")) Is Nothing) Then
                MyBase.Tables.Add(New SCampoSIJPDataTable(ds.Tables("SCampoSIJP")))
            End If
            If (Not (ds.Tables("SCategoria")) Is Nothing) Then
                MyBase.Tables.Add(New SCategoriaDataTable(ds.Tables("SCategoria")))
            End If
            If (Not (ds.Tables("SCentroCosto")) Is Nothing) Then
                MyBase.Tables.Add(New SCentroCostoDataTable(ds.Tables("SCentroCosto")))
            End If
            If (Not (ds.Tables("SConceptos")) Is Nothing) Then
                MyBase.Tables.Add(New SConceptosDataTable(ds.Tables("SConceptos")))
            End If
            If (Not (ds.Tables("SEmpleados")) Is Nothing) Then
                MyBase.Tables.Add(New SEmpleadosDataTable(ds.Tables("SEmpleados")))
            End If
            If (Not (ds.Tables("SEmpleadosCampoSIJP")) Is Nothing) Then
                MyBase.Tables.Add(New SEmpleadosCampoSIJPDataTable(ds.Tables("SEmpleadosCampoSIJP")))
            End If
            If (Not (ds.Tables("SEmpleadosConceptos")) Is Nothing) Then
                MyBase.Tables.Add(New SEmpleadosConceptosDataTable(ds.Tables("SEmpleadosConceptos")))
            End If
            If (Not (ds.Tables("SHijos")) Is Nothing) Then
                MyBase.Tables.Add(New SHijosDataTable(ds.Tables("SHijos")))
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
        Me.tableConfiguracion = CType(MyBase.Tables("Configuracion"),ConfiguracionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfiguracion) Is Nothing) Then
                Me.tableConfiguracion.InitVars
            End If
        End If
        Me.tableDocumentacion = CType(MyBase.Tables("Documentacion"),DocumentacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentacion) Is Nothing) Then
                Me.tableDocumentacion.InitVars
            End If
        End If
        Me.tableEmpresa = CType(MyBase.Tables("Empresa"),EmpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpresa) Is Nothing) Then
                Me.tableEmpresa.InitVars
            End If
        End If
        Me.tableEmpresas = CType(MyBase.Tables("Empresas"),EmpresasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpresas) Is Nothing) Then
                Me.tableEmpresas.InitVars
            End If
        End If
        Me.tableSCampoSIJP = CType(MyBase.Tables("SCampoSIJP"),SCampoSIJPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSCampoSIJP) Is Nothing) Then
                Me.tableSCampoSIJP.InitVars
            End If
        End If
        Me.tableSCategoria = CType(MyBase.Tables("SCategoria"),SCategoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSCategoria) Is Nothing) Then
                Me.tableSCategoria.InitVars
            End If
        End If
        Me.tableSCentroCosto = CType(MyBase.Tables("SCentroCosto"),SCentroCostoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSCentroCosto) Is Nothing) Then
                Me.tableSCentroCosto.InitVars
            End If
        End If
        Me.tableSConceptos = CType(MyBase.Tables("SConceptos"),SConceptosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSConceptos) Is Nothing) Then
                Me.tableSConceptos.InitVars
            End If
        End If
        Me.tableSEmpleados = CType(MyBase.Tables("SEmpleados"),SEmpleadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEmpleados) Is Nothing) Then
                Me.tableSEmpleados.InitVars
            End If
        End If
        Me.tableSEmpleadosCampoSIJP = CType(MyBase.Tables("SEmpleadosCampoSIJP"),SEmpleadosCampoSIJPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEmpleadosCampoSIJP) Is Nothing) Then
                Me.tableSEmpleadosCampoSIJP.InitVars
            End If
        End If
        Me.tableSEmpleadosConceptos = CType(MyBase.Tables("SEmpleadosConceptos"),SEmpleadosConceptosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEmpleadosConceptos) Is Nothing) Then
                Me.tableSEmpleadosConceptos.InitVars
            End If
        End If
        Me.tableSHijos = CType(MyBase.Tables("SHijos"),SHijosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHijos) Is Nothing) Then
                Me.tableSHijos.InitVars
            End If
        End If
        Me.relationEmpresaSCampoSIJP = Me.Relations("EmpresaSCampoSIJP")
        Me.relationEmpresaSCategoria = Me.Relations("EmpresaSCategoria")
        Me.relationEmpresaSCentroCosto = Me.Relations("EmpresaSCentroCosto")
        Me.relationEmpresaSConceptos = Me.Relations("EmpresaSConceptos")
        Me.relationSCategoriaSConceptos = Me.Relations("SCategoriaSConceptos")
        Me.relationCategoriaEmpleados = Me.Relations("CategoriaEmpleados")
        Me.relationDocumentacionSEmpleados = Me.Relations("DocumentacionSEmpleados")
        Me.relationDocumentacionSEmpleados1 = Me.Relations("DocumentacionSEmpleados1")
        Me.relationEmpresaSEmpleados = Me.Relations("EmpresaSEmpleados")
        Me.relationSCentroCostoSEmpleados = Me.Relations("SCentroCostoSEmpleados")
        Me.relationEmpresaSEmpleadosCampoSIJP = Me.Relations("EmpresaSEmpleadosCampoSIJP")
        Me.relationSCampoSIJPSEmpleadosCampoSIJP = Me.Relations("SCampoSIJPSEmpleadosCampoSIJP")
        Me.relationSEmpleadosSEmpleadosCampoSIJP = Me.Relations("SEmpleadosSEmpleadosCampoSIJP")
        Me.relationEmpresaSEmpleadosConceptos = Me.Relations("EmpresaSEmpleadosConceptos")
        Me.relationSConceptosSEmpleadosConceptos = Me.Relations("SConceptosSEmpleadosConceptos")
        Me.relationSEmpleadosSEmpleadosConceptos = Me.Relations("SEmpleadosSEmpleadosConceptos")
        Me.relationDocumentacionSHijos = Me.Relations("DocumentacionSHijos")
        Me.relationEmpleadosHijos = Me.Relations("EmpleadosHijos")
        Me.relationEmpresaSHijos = Me.Relations("EmpresaSHijos")
    End Sub
    
End Class
