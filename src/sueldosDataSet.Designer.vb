'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sueldosDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class sueldosDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCampoSIJP As CampoSIJPDataTable
    
    Private tableDescripcion As DescripcionDataTable
    
    Private tableEmpleado As EmpleadoDataTable
    
    Private tableEmpleadoCampo As EmpleadoCampoDataTable
    
    Private tableHijos As HijosDataTable
    
    Private tableParcial As ParcialDataTable
    
    Private tableResultado As ResultadoDataTable
    
    Private tableValores As ValoresDataTable
    
    Private relationDescripcionCampoSIJP As Global.System.Data.DataRelation
    
    Private relationDescripcionEmpleado As Global.System.Data.DataRelation
    
    Private relationCampoSIJPEmpleadoCampo As Global.System.Data.DataRelation
    
    Private relationEmpleadoEmpleadoCampo As Global.System.Data.DataRelation
    
    Private relationEmpleadoHijos As Global.System.Data.DataRelation
    
    Private relationEmpleadoParcial As Global.System.Data.DataRelation
    
    Private relationValoresParcial As Global.System.Data.DataRelation
    
    Private relationEmpleadoResultado As Global.System.Data.DataRelation
    
    Private relationDescripcionValores As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("CampoSIJP")) Is Nothing) Then
                MyBase.Tables.Add(New CampoSIJPDataTable(ds.Tables("CampoSIJP")))
            End If
            If (Not (ds.Tables("Descripcion")) Is Nothing) Then
                MyBase.Tables.Add(New DescripcionDataTable(ds.Tables("Descripcion")))
            End If
            If (Not (ds.Tables("Empleado")) Is Nothing) Then
                MyBase.Tables.Add(New EmpleadoDataTable(ds.Tables("Empleado")))
            End If
            If (Not (ds.Tables("EmpleadoCampo")) Is Nothing) Then
                MyBase.Tables.Add(New EmpleadoCampoDataTable(ds.Tables("EmpleadoCampo")))
            End If
            If (Not (ds.Tables("Hijos")) Is Nothing) Then
                MyBase.Tables.Add(New HijosDataTable(ds.Tables("Hijos")))
            End If
            If (Not (ds.Tables("Parcial")) Is Nothing) Then
                MyBase.Tables.Add(New ParcialDataTable(ds.Tables("Parcial")))
            End If
            If (Not (ds.Tables("Resultado")) Is Nothing) Then
                MyBase.Tables.Add(New ResultadoDataTable(ds.Tables("Resultado")))
            End If
            If (Not (ds.Tables("Valores")) Is Nothing) Then
                MyBase.Tables.Add(New ValoresDataTable(ds.Tables("Valores")))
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
    Public ReadOnly Property CampoSIJP() As CampoSIJPDataTable
        Get
            Return Me.tableCampoSIJP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Descripcion() As DescripcionDataTable
        Get
            Return Me.tableDescripcion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Empleado() As EmpleadoDataTable
        Get
            Return Me.tableEmpleado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmpleadoCampo() As EmpleadoCampoDataTable
        Get
            Return Me.tableEmpleadoCampo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hijos() As HijosDataTable
        Get
            Return Me.tableHijos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Parcial() As ParcialDataTable
        Get
            Return Me.tableParcial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Resultado() As ResultadoDataTable
        Get
            Return Me.tableResultado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Valores() As ValoresDataTable
        Get
            Return Me.tableValores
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
        Dim cln As sueldosDataSet = CType(MyBase.Clone,sueldosDataSet)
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
            If (Not (ds.Tables("CampoSIJP")) Is Nothing) Then
                MyBase.Tables.Add(New CampoSIJPDataTable(ds.Tables("CampoSIJP")))
            End If
            If (Not (ds.Tables("Descripcion")) Is Nothing) Then
                MyBase.Tables.Add(New DescripcionDataTable(ds.Tables("Descripcion")))
            End If
            If (Not (ds.Tables("Empleado")) Is Nothing) Then
                MyBase.Tables.Add(New EmpleadoDataTable(ds.Tables("Empleado")))
            End If
            If (Not (ds.Tables("EmpleadoCampo")) Is Nothing) Then
                MyBase.Tables.Add(New EmpleadoCampoDataTable(ds.Tables("EmpleadoCampo")))
            End If
            If (Not (ds.Tables("Hijos")) Is Nothing) Then
                MyBase.Tables.Add(New HijosDataTable(ds.Tables("Hijos")))
            End If
            If (Not (ds.Tables("Parcial")) Is Nothing) Then
                MyBase.Tables.Add(New ParcialDataTable(ds.Tables("Parcial")))
            End If
            If (Not (ds.Tables("Resultado")) Is Nothing) Then
                MyBase.Tables.Add(New ResultadoDataTable(ds.Tables("Resultado")))
            End If
            If (Not (ds.Tables("Valores")) Is Nothing) Then
                MyBase.Tables.Add(New ValoresDataTable(ds.Tables("Valores")))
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
        Me.tableCampoSIJP = CType(MyBase.Tables("CampoSIJP"),CampoSIJPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCampoSIJP) Is Nothing) Then
                Me.tableCampoSIJP.InitVars
            End If
        End If
        Me.tableDescripcion = CType(MyBase.Tables("Descripcion"),DescripcionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDescripcion) Is Nothing) Then
                Me.tableDescripcion.InitVars
            End If
        End If
        Me.tableEmpleado = CType(MyBase.Tables("Empleado"),EmpleadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpleado) Is Nothing) Then
                Me.tableEmpleado.InitVars
            End If
        End If
        Me.tableEmpleadoCampo = CType(MyBase.Tables("EmpleadoCampo"),EmpleadoCampoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpleadoCampo) Is Nothing) Then
                Me.tableEmpleadoCampo.InitVars
            End If
        End If
        Me.tableHijos = CType(MyBase.Tables("Hijos"),HijosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHijos) Is Nothing) Then
                Me.tableHijos.InitVars
            End If
        End If
        Me.tableParcial = CType(MyBase.Tables("Parcial"),ParcialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParcial) Is Nothing) Then
                Me.tableParcial.InitVars
            End If
        End If
        Me.tableResultado = CType(MyBase.Tables("Resultado"),ResultadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResultado) Is Nothing) Then
                Me.tableResultado.InitVars
            End If
        End If
        Me.tableValores = CType(MyBase.Tables("Valores"),ValoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValores) Is Nothing) Then
                Me.tableValores.InitVars
            End If
        End If
        Me.relationDescripcionCampoSIJP = Me.Relations("DescripcionCampoSIJP")
        Me.relationDescripcionEmpleado = Me.Relations("DescripcionEmpleado")
        Me.relationCampoSIJPEmpleadoCampo = Me.Relations("CampoSIJPEmpleadoCampo")
        Me.relationEmpleadoEmpleadoCampo = Me.Relations("EmpleadoEmpleadoCampo")
        Me.relationEmpleadoHijos = Me.Relations("EmpleadoHijos")
        Me.relationEmpleadoParcial = Me.Relations("EmpleadoParcial")
        Me.relationValoresParcial = Me.Relations("ValoresParcial")
        Me.relationEmpleadoResultado = Me.Relations("EmpleadoResultado")
        Me.relationDescripcionValores = Me.Relations("DescripcionValores")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "sueldosDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sueldosDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCampoSIJP = New CampoSIJPDataTable()
        MyBase.Tables.Add(Me.tableCampoSIJP)
        Me.tableDescripcion = New DescripcionDataTable()
        MyBase.Tables.Add(Me.tableDescripcion)
        Me.tableEmpleado = New EmpleadoDataTable()
        MyBase.Tables.Add(Me.tableEmpleado)
        Me.tableEmpleadoCampo = New EmpleadoCampoDataTable()
        MyBase.Tables.Add(Me.tableEmpleadoCampo)
        Me.tableHijos = New HijosDataTable()
        MyBase.Tables.Add(Me.tableHijos)
        Me.tableParcial = New ParcialDataTable()
        MyBase.Tables.Add(Me.tableParcial)
        Me.tableResultado = New ResultadoDataTable()
        MyBase.Tables.Add(Me.tableResultado)
        Me.tableValores = New ValoresDataTable()
        MyBase.Tables.Add(Me.tableValores)
        Me.relationDescripcionCampoSIJP = New Global.System.Data.DataRelation("DescripcionCampoSIJP", New Global.System.Data.DataColumn() {Me.tableDescripcion.NombreSueldoColumn}, New Global.System.Data.DataColumn() {Me.tableCampoSIJP.NombreSueldoColumn}, false)
        Me.Relations.Add(Me.relationDescripcionCampoSIJP)
        Me.relationDescripcionEmpleado = New Global.System.Data.DataRelation("DescripcionEmpleado", New Global.System.Data.DataColumn() {Me.tableDescripcion.NombreSueldoColumn}, New Global.System.Data.DataColumn() {Me.tableEmpleado.NombreSueldoColumn}, false)
        Me.Relations.Add(Me.relationDescripcionEmpleado)
        Me.relationCampoSIJPEmpleadoCampo = New Global.System.Data.DataRelation("CampoSIJPEmpleadoCampo", New Global.System.Data.DataColumn() {Me.tableCampoSIJP.NombreSueldoColumn, Me.tableCampoSIJP.NombreCampoColumn}, New Global.System.Data.DataColumn() {Me.tableEmpleadoCampo.NombreSueldoColumn, Me.tableEmpleadoCampo.NombreCampoColumn}, false)
        Me.Relations.Add(Me.relationCampoSIJPEmpleadoCampo)
        Me.relationEmpleadoEmpleadoCampo = New Global.System.Data.DataRelation("EmpleadoEmpleadoCampo", New Global.System.Data.DataColumn() {Me.tableEmpleado.NombreSueldoColumn, Me.tableEmpleado.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableEmpleadoCampo.NombreSueldoColumn, Me.tableEmpleadoCampo.LegajoColumn}, false)
        Me.Relations.Add(Me.relationEmpleadoEmpleadoCampo)
        Me.relationEmpleadoHijos = New Global.System.Data.DataRelation("EmpleadoHijos", New Global.System.Data.DataColumn() {Me.tableEmpleado.NombreSueldoColumn, Me.tableEmpleado.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableHijos.NombreSueldoColumn, Me.tableHijos.LegajoColumn}, false)
        Me.Relations.Add(Me.relationEmpleadoHijos)
        Me.relationEmpleadoParcial = New Global.System.Data.DataRelation("EmpleadoParcial", New Global.System.Data.DataColumn() {Me.tableEmpleado.NombreSueldoColumn, Me.tableEmpleado.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableParcial.NombreSueldoColumn, Me.tableParcial.LegajoColumn}, false)
        Me.Relations.Add(Me.relationEmpleadoParcial)
        Me.relationValoresParcial = New Global.System.Data.DataRelation("ValoresParcial", New Global.System.Data.DataColumn() {Me.tableValores.NombreSueldoColumn, Me.tableValores.LegajoColumn, Me.tableValores.ConceptoColumn}, New Global.System.Data.DataColumn() {Me.tableParcial.NombreSueldoColumn, Me.tableParcial.LegajoColumn, Me.tableParcial.ConceptoColumn}, false)
        Me.Relations.Add(Me.relationValoresParcial)
        Me.relationEmpleadoResultado = New Global.System.Data.DataRelation("EmpleadoResultado", New Global.System.Data.DataColumn() {Me.tableEmpleado.NombreSueldoColumn, Me.tableEmpleado.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableResultado.NombreSueldoColumn, Me.tableResultado.LegajoColumn}, false)
        Me.Relations.Add(Me.relationEmpleadoResultado)
        Me.relationDescripcionValores = New Global.System.Data.DataRelation("DescripcionValores", New Global.System.Data.DataColumn() {Me.tableDescripcion.NombreSueldoColumn}, New Global.System.Data.DataColumn() {Me.tableValores.NombreSueldoColumn}, false)
        Me.Relations.Add(Me.relationDescripcionValores)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCampoSIJP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDescripcion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmpleado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmpleadoCampo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHijos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeParcial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeResultado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeValores() As Boolean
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
        Dim ds As sueldosDataSet = New sueldosDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CampoSIJPDataTable
        Inherits Global.System.Data.TypedTableBase(Of CampoSIJPRow)
        
        Private columnNombreSueldo As Global.System.Data.DataColumn
        
        Private columnNombreCampo As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnExpresion As Global.System.Data.DataColumn
        
        Private columnInicio As Global.System.Data.DataColumn
        
        Private columnLargo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CampoSIJP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CampoSIJPRowChanging As CampoSIJPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CampoSIJPRowChanged As CampoSIJPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CampoSIJPRowDeleting As CampoSIJPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CampoSIJPRowDeleted As CampoSIJPRowChangeEventHandler
        
    End Class
    
End Class
