Option Strict Off
Option Explicit On

Partial Public Class DirectDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DirectDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DirectDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDocumentacion = New DocumentacionDataTable()
        MyBase.Tables.Add(Me.tableDocumentacion)
        Me.tableEmpresa = New EmpresaDataTable()
        MyBase.Tables.Add(Me.tableEmpresa)
        Me.tableSCampoSIJP = New SCampoSIJPDataTable()
        MyBase.Tables.Add(Me.tableSCampoSIJP)
        Me.tableSCategoria = New SCategoriaDataTable()
        MyBase.Tables.Add(Me.tableSCategoria)
        Me.tableSCentroCosto = New SCentroCostoDataTable()
        MyBase.Tables.Add(Me.tableSCentroCosto)
        Me.tableSConceptos = New SConceptosDataTable()
        MyBase.Tables.Add(Me.tableSConceptos)
        Me.tableSEmpleados = New SEmpleadosDataTable()
        MyBase.Tables.Add(Me.tableSEmpleados)
        Me.tableSEmpleadosCampoSIJP = New SEmpleadosCampoSIJPDataTable()
        MyBase.Tables.Add(Me.tableSEmpleadosCampoSIJP)
        Me.tableSEmpleadosConceptos = New SEmpleadosConceptosDataTable()
        MyBase.Tables.Add(Me.tableSEmpleadosConceptos)
        Me.tableSHijos = New SHijosDataTable()
        MyBase.Tables.Add(Me.tableSHijos)
        Me.relationEmpresaSCampoSIJP = New Global.System.Data.DataRelation("EmpresaSCampoSIJP", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSCampoSIJP.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSCampoSIJP)
        Me.relationEmpresaSCategoria = New Global.System.Data.DataRelation("EmpresaSCategoria", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSCategoria.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSCategoria)
        Me.relationEmpresaSCentroCosto = New Global.System.Data.DataRelation("EmpresaSCentroCosto", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSCentroCosto.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSCentroCosto)
        Me.relationEmpresaSConceptos = New Global.System.Data.DataRelation("EmpresaSConceptos", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSConceptos.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSConceptos)
        Me.relationSCategoriaSConceptos = New Global.System.Data.DataRelation("SCategoriaSConceptos", New Global.System.Data.DataColumn() {Me.tableSCategoria.CategoriaColumn}, New Global.System.Data.DataColumn() {Me.tableSConceptos.CategoriaColumn}, false)
        Me.Relations.Add(Me.relationSCategoriaSConceptos)
        Me.relationCategoriaEmpleados = New Global.System.Data.DataRelation("CategoriaEmpleados", New Global.System.Data.DataColumn() {Me.tableSCategoria.CategoriaColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleados.CategoriaColumn}, false)
        Me.Relations.Add(Me.relationCategoriaEmpleados)
        Me.relationDocumentacionSEmpleados = New Global.System.Data.DataRelation("DocumentacionSEmpleados", New Global.System.Data.DataColumn() {Me.tableDocumentacion.NombreDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleados.DocumentoColumn}, false)
        Me.Relations.Add(Me.relationDocumentacionSEmpleados)
        Me.relationDocumentacionSEmpleados1 = New Global.System.Data.DataRelation("DocumentacionSEmpleados1", New Global.System.Data.DataColumn() {Me.tableDocumentacion.NombreDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleados.DocumentoConyugeColumn}, false)
        Me.Relations.Add(Me.relationDocumentacionSEmpleados1)
        Me.relationEmpresaSEmpleados = New Global.System.Data.DataRelation("EmpresaSEmpleados", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleados.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSEmpleados)
        Me.relationSCentroCostoSEmpleados = New Global.System.Data.DataRelation("SCentroCostoSEmpleados", New Global.System.Data.DataColumn() {Me.tableSCentroCosto.CentroCostoColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleados.CentroCostoColumn}, false)
        Me.Relations.Add(Me.relationSCentroCostoSEmpleados)
        Me.relationEmpresaSEmpleadosCampoSIJP = New Global.System.Data.DataRelation("EmpresaSEmpleadosCampoSIJP", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleadosCampoSIJP.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSEmpleadosCampoSIJP)
        Me.relationSCampoSIJPSEmpleadosCampoSIJP = New Global.System.Data.DataRelation("SCampoSIJPSEmpleadosCampoSIJP", New Global.System.Data.DataColumn() {Me.tableSCampoSIJP.NombreCampoColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleadosCampoSIJP.NombreCampoColumn}, false)
        Me.Relations.Add(Me.relationSCampoSIJPSEmpleadosCampoSIJP)
        Me.relationSEmpleadosSEmpleadosCampoSIJP = New Global.System.Data.DataRelation("SEmpleadosSEmpleadosCampoSIJP", New Global.System.Data.DataColumn() {Me.tableSEmpleados.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleadosCampoSIJP.LegajoColumn}, false)
        Me.Relations.Add(Me.relationSEmpleadosSEmpleadosCampoSIJP)
        Me.relationEmpresaSEmpleadosConceptos = New Global.System.Data.DataRelation("EmpresaSEmpleadosConceptos", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleadosConceptos.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSEmpleadosConceptos)
        Me.relationSConceptosSEmpleadosConceptos = New Global.System.Data.DataRelation("SConceptosSEmpleadosConceptos", New Global.System.Data.DataColumn() {Me.tableSConceptos.ConceptoColumn, Me.tableSConceptos.CategoriaColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleadosConceptos.ConceptoColumn, Me.tableSEmpleadosConceptos.CategoriaColumn}, false)
        Me.Relations.Add(Me.relationSConceptosSEmpleadosConceptos)
        Me.relationSEmpleadosSEmpleadosConceptos = New Global.System.Data.DataRelation("SEmpleadosSEmpleadosConceptos", New Global.System.Data.DataColumn() {Me.tableSEmpleados.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableSEmpleadosConceptos.LegajoColumn}, false)
        Me.Relations.Add(Me.relationSEmpleadosSEmpleadosConceptos)
        Me.relationDocumentacionSHijos = New Global.System.Data.DataRelation("DocumentacionSHijos", New Global.System.Data.DataColumn() {Me.tableDocumentacion.NombreDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableSHijos.DocumentoHijoColumn}, false)
        Me.Relations.Add(Me.relationDocumentacionSHijos)
        Me.relationEmpleadosHijos = New Global.System.Data.DataRelation("EmpleadosHijos", New Global.System.Data.DataColumn() {Me.tableSEmpleados.LegajoColumn}, New Global.System.Data.DataColumn() {Me.tableSHijos.LegajoColumn}, false)
        Me.Relations.Add(Me.relationEmpleadosHijos)
        Me.relationEmpresaSHijos = New Global.System.Data.DataRelation("EmpresaSHijos", New Global.System.Data.DataColumn() {Me.tableEmpresa.EmpleadorColumn}, New Global.System.Data.DataColumn() {Me.tableSHijos.EmpleadorColumn}, false)
        Me.Relations.Add(Me.relationEmpresaSHijos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocumentacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmpresa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSCampoSIJP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSCategoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSCentroCosto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSConceptos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSEmpleados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSEmpleadosCampoSIJP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSEmpleadosConceptos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSHijos() As Boolean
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
        Dim ds As DirectDataSet = New DirectDataSet()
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
    Partial Public Class DocumentacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentacionRow)
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnNombreDocumento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NombreDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentacionRow
            Get
                Return CType(Me.Rows(index),DocumentacionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocumentacionRowChanging As DocumentacionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocumentacionRowChanged As DocumentacionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocumentacionRowDeleting As DocumentacionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocumentacionRowDeleted As DocumentacionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocumentacionRow(ByVal row As DocumentacionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocumentacionRow(ByVal TipoDocumento As String, ByVal NombreDocumento As String) As DocumentacionRow
            Dim rowDocumentacionRow As DocumentacionRow = CType(Me.NewRow,DocumentacionRow)
            Dim columnValuesArray() As Object = New Object() {TipoDocumento, NombreDocumento}
            rowDocumentacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentacionRow)
            Return rowDocumentacionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTipoDocumento(ByVal TipoDocumento As String) As DocumentacionRow
            Return CType(Me.Rows.Find(New Object() {TipoDocumento}),DocumentacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentacionDataTable = CType(MyBase.Clone,DocumentacionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentacionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnNombreDocumento = MyBase.Columns("NombreDocumento")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnNombreDocumento = New Global.System.Data.DataColumn("NombreDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreDocumento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipoDocumento}, true))
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.Unique = true
            Me.columnTipoDocumento.MaxLength = 13
            Me.columnNombreDocumento.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocumentacionRow() As DocumentacionRow
            Return CType(Me.NewRow,DocumentacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentacionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocumentacionRowChangedEvent) Is Nothing) Then
                RaiseEvent DocumentacionRowChanged(Me, New DocumentacionRowChangeEvent(CType(e.Row,DocumentacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocumentacionRowChangingEvent) Is Nothing) Then
                RaiseEvent DocumentacionRowChanging(Me, New DocumentacionRowChangeEvent(CType(e.Row,DocumentacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocumentacionRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocumentacionRowDeleted(Me, New DocumentacionRowChangeEvent(CType(e.Row,DocumentacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocumentacionRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocumentacionRowDeleting(Me, New DocumentacionRowChangeEvent(CType(e.Row,DocumentacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocumentacionRow(ByVal row As DocumentacionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
