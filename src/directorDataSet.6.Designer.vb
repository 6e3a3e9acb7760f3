Option Strict Off
Option Explicit On

Partial Public Class directorDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SEmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of SEmpleadosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSEmpleadosRow( _
                    ByVal parentEmpresaRowByEmpresaSEmpleados As EmpresaRow,  _
                    ByVal Orden As Integer,  _
                    ByVal Legajo As Integer,  _
                    ByVal Apellido As String,  _
                    ByVal Nombre As String,  _
                    ByVal parentDocumentacionRowByDocumentacionSEmpleados As DocumentacionRow,  _
                    ByVal Numero As Integer,  _
                    ByVal Sector As String,  _
                    ByVal Turno As String,  _
                    ByVal Domicilio As String,  _
                    ByVal Localidad As String,  _
                    ByVal CP As String,  _
                    ByVal Provincia As String,  _
                    ByVal Telefono As String,  _
                    ByVal Email As String,  _
                    ByVal Nacimiento As Date,  _
                    ByVal Nacionalidad As String,  _
                    ByVal EestadoCivil As String,  _
                    ByVal Ingreso As Date,  _
                    ByVal Egreso As Date,  _
                    ByVal parentSCategoriaRowByCategoriaEmpleados As SCategoriaRow,  _
                    ByVal Cargo As String,  _
                    ByVal _Jornal_Mensual As String,  _
                    ByVal RemuneracionAsignada As String,  _
                    ByVal Sindicato As String,  _
                    ByVal ObraSocial As String,  _
                    ByVal parentSCentroCostoRowBySCentroCostoSEmpleados As SCentroCostoRow,  _
                    ByVal NombreConyuge As String,  _
                    ByVal parentDocumentacionRowByDocumentacionSEmpleados1 As DocumentacionRow,  _
                    ByVal NumeroConyuge As Integer,  _
                    ByVal NacimientoConyuge As Date,  _
                    ByVal NacionalidadConyuge As String,  _
                    ByVal OpcionJubilacion As String,  _
                    ByVal AFJP As String,  _
                    ByVal CUIL As String,  _
                    ByVal SituacionSIJP As String,  _
                    ByVal CondicionSIJP As String,  _
                    ByVal ActividadSIJP As String,  _
                    ByVal ZonaSIJP As String,  _
                    ByVal ContratacionSIJP As String,  _
                    ByVal OSocialSIJP As String,  _
                    ByVal Observacion As String) As SEmpleadosRow
            Dim rowSEmpleadosRow As SEmpleadosRow = CType(Me.NewRow,SEmpleadosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Orden, Legajo, Apellido, Nombre, Nothing, Numero, Sector, Turno, Domicilio, Localidad, CP, Provincia, Telefono, Email, Nacimiento, Nacionalidad, EestadoCivil, Ingreso, Egreso, Nothing, Cargo, _Jornal_Mensual, RemuneracionAsignada, Sindicato, ObraSocial, Nothing, NombreConyuge, Nothing, NumeroConyuge, NacimientoConyuge, NacionalidadConyuge, OpcionJubilacion, AFJP, CUIL, SituacionSIJP, CondicionSIJP, ActividadSIJP, ZonaSIJP, ContratacionSIJP, OSocialSIJP, Observacion}
            If (Not (parentEmpresaRowByEmpresaSEmpleados) Is Nothing) Then
                columnValuesArray(0) = parentEmpresaRowByEmpresaSEmpleados(0)
            End If
            If (Not (parentDocumentacionRowByDocumentacionSEmpleados) Is Nothing) Then
                columnValuesArray(5) = parentDocumentacionRowByDocumentacionSEmpleados(1)
            End If
            If (Not (parentSCategoriaRowByCategoriaEmpleados) Is Nothing) Then
                columnValuesArray(20) = parentSCategoriaRowByCategoriaEmpleados(1)
            End If
            If (Not (parentSCentroCostoRowBySCentroCostoSEmpleados) Is Nothing) Then
                columnValuesArray(26) = parentSCentroCostoRowBySCentroCostoSEmpleados(2)
            End If
            If (Not (parentDocumentacionRowByDocumentacionSEmpleados1) Is Nothing) Then
                columnValuesArray(28) = parentDocumentacionRowByDocumentacionSEmpleados1(1)
            End If
            rowSEmpleadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSEmpleadosRow)
            Return rowSEmpleadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLegajo(ByVal Legajo As Integer) As SEmpleadosRow
            Return CType(Me.Rows.Find(New Object() {Legajo}),SEmpleadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SEmpleadosDataTable = CType(MyBase.Clone,SEmpleadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SEmpleadosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmpleador = MyBase.Columns("Empleador")
            Me.columnOrden = MyBase.Columns("Orden")
            Me.columnLegajo = MyBase.Columns("Legajo")
            Me.columnApellido = MyBase.Columns("Apellido")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDocumento = MyBase.Columns("Documento")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnSector = MyBase.Columns("Sector")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnDomicilio = MyBase.Columns("Domicilio")
            Me.columnLocalidad = MyBase.Columns("Localidad")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnNacimiento = MyBase.Columns("Nacimiento")
            Me.columnNacionalidad = MyBase.Columns("Nacionalidad")
            Me.columnEestadoCivil = MyBase.Columns("EestadoCivil")
            Me.columnIngreso = MyBase.Columns("Ingreso")
            Me.columnEgreso = MyBase.Columns("Egreso")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnCargo = MyBase.Columns("Cargo")
            Me._columnJornal_Mensual = MyBase.Columns("Jornal/Mensual")
            Me.columnRemuneracionAsignada = MyBase.Columns("RemuneracionAsignada")
            Me.columnSindicato = MyBase.Columns("Sindicato")
            Me.columnObraSocial = MyBase.Columns("ObraSocial")
            Me.columnCentroCosto = MyBase.Columns("CentroCosto")
            Me.columnNombreConyuge = MyBase.Columns("NombreConyuge")
            Me.columnDocumentoConyuge = MyBase.Columns("DocumentoConyuge")
            Me.columnNumeroConyuge = MyBase.Columns("NumeroConyuge")
            Me.columnNacimientoConyuge = MyBase.Columns("NacimientoConyuge")
            Me.columnNacionalidadConyuge = MyBase.Columns("NacionalidadConyuge")
            Me.columnOpcionJubilacion = MyBase.Columns("OpcionJubilacion")
            Me.columnAFJP = MyBase.Columns("AFJP")
            Me.columnCUIL = MyBase.Columns("CUIL")
            Me.columnSituacionSIJP = MyBase.Columns("SituacionSIJP")
            Me.columnCondicionSIJP = MyBase.Columns("CondicionSIJP")
            Me.columnActividadSIJP = MyBase.Columns("ActividadSIJP")
            Me.columnZonaSIJP = MyBase.Columns("ZonaSIJP")
            Me.columnContratacionSIJP = MyBase.Columns("ContratacionSIJP")
            Me.columnOSocialSIJP = MyBase.Columns("OSocialSIJP")
            Me.columnObservacion = MyBase.Columns("Observacion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmpleador = New Global.System.Data.DataColumn("Empleador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleador)
            Me.columnOrden = New Global.System.Data.DataColumn("Orden", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrden)
            Me.columnLegajo = New Global.System.Data.DataColumn("Legajo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegajo)
            Me.columnApellido = New Global.System.Data.DataColumn("Apellido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellido)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDocumento = New Global.System.Data.DataColumn("Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumento)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnSector = New Global.System.Data.DataColumn("Sector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSector)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidad)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnNacimiento = New Global.System.Data.DataColumn("Nacimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacimiento)
            Me.columnNacionalidad = New Global.System.Data.DataColumn("Nacionalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacionalidad)
            Me.columnEestadoCivil = New Global.System.Data.DataColumn("EestadoCivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEestadoCivil)
            Me.columnIngreso = New Global.System.Data.DataColumn("Ingreso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngreso)
            Me.columnEgreso = New Global.System.Data.DataColumn("Egreso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgreso)
            Me.columnCategoria = New Global.System.Data.DataColumn("Categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria)
            Me.columnCargo = New Global.System.Data.DataColumn("Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargo)
            Me._columnJornal_Mensual = New Global.System.Data.DataColumn("Jornal/Mensual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnJornal_Mensual.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnJornal_Mensual")
            Me._columnJornal_Mensual.ExtendedProperties.Add("Generator_UserColumnName", "Jornal/Mensual")
            MyBase.Columns.Add(Me._columnJornal_Mensual)
            Me.columnRemuneracionAsignada = New Global.System.Data.DataColumn("RemuneracionAsignada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemuneracionAsignada)
            Me.columnSindicato = New Global.System.Data.DataColumn("Sindicato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSindicato)
            Me.columnObraSocial = New Global.System.Data.DataColumn("ObraSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObraSocial)
            Me.columnCentroCosto = New Global.System.Data.DataColumn("CentroCosto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentroCosto)
            Me.columnNombreConyuge = New Global.System.Data.DataColumn("NombreConyuge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreConyuge)
            Me.columnDocumentoConyuge = New Global.System.Data.DataColumn("DocumentoConyuge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoConyuge)
            Me.columnNumeroConyuge = New Global.System.Data.DataColumn("NumeroConyuge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroConyuge)
            Me.columnNacimientoConyuge = New Global.System.Data.DataColumn("NacimientoConyuge", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacimientoConyuge)
            Me.columnNacionalidadConyuge = New Global.System.Data.DataColumn("NacionalidadConyuge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacionalidadConyuge)
            Me.columnOpcionJubilacion = New Global.System.Data.DataColumn("OpcionJubilacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcionJubilacion)
            Me.columnAFJP = New Global.System.Data.DataColumn("AFJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFJP)
            Me.columnCUIL = New Global.System.Data.DataColumn("CUIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUIL)
            Me.columnSituacionSIJP = New Global.System.Data.DataColumn("SituacionSIJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacionSIJP)
            Me.columnCondicionSIJP = New Global.System.Data.DataColumn("CondicionSIJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondicionSIJP)
            Me.columnActividadSIJP = New Global.System.Data.DataColumn("ActividadSIJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActividadSIJP)
            Me.columnZonaSIJP = New Global.System.Data.DataColumn("ZonaSIJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaSIJP)
            Me.columnContratacionSIJP = New Global.System.Data.DataColumn("ContratacionSIJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContratacionSIJP)
            Me.columnOSocialSIJP = New Global.System.Data.DataColumn("OSocialSIJP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSocialSIJP)
            Me.columnObservacion = New Global.System.Data.DataColumn("Observacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLegajo}, true))
            Me.columnEmpleador.MaxLength = 40
            Me.columnLegajo.AllowDBNull = false
            Me.columnLegajo.Unique = true
            Me.columnApellido.MaxLength = 20
            Me.columnNombre.MaxLength = 25
            Me.columnDocumento.MaxLength = 6
            Me.columnSector.MaxLength = 20
            Me.columnTurno.MaxLength = 15
            Me.columnDomicilio.MaxLength = 40
            Me.columnLocalidad.MaxLength = 15
            Me.columnCP.MaxLength = 8
            Me.columnProvincia.MaxLength = 45
            Me.columnTelefono.MaxLength = 30
            Me.columnEmail.MaxLength = 50
            Me.columnNacionalidad.MaxLength = 20
            Me.columnEestadoCivil.MaxLength = 12
            Me.columnCategoria.MaxLength = 20
            Me.columnCargo.MaxLength = 20
            Me._columnJornal_Mensual.MaxLength = 3
            Me.columnRemuneracionAsignada.MaxLength = 20
            Me.columnSindicato.MaxLength = 10
            Me.columnObraSocial.MaxLength = 20
            Me.columnCentroCosto.MaxLength = 50
            Me.columnNombreConyuge.MaxLength = 40
            Me.columnDocumentoConyuge.MaxLength = 6
            Me.columnNacionalidadConyuge.MaxLength = 20
            Me.columnOpcionJubilacion.MaxLength = 3
            Me.columnAFJP.MaxLength = 12
            Me.columnCUIL.MaxLength = 15
            Me.columnSituacionSIJP.MaxLength = 80
            Me.columnCondicionSIJP.MaxLength = 120
            Me.columnActividadSIJP.MaxLength = 120
            Me.columnZonaSIJP.MaxLength = 50
            Me.columnContratacionSIJP.MaxLength = 150
            Me.columnOSocialSIJP.MaxLength = 255
            Me.columnObservacion.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSEmpleadosRow() As SEmpleadosRow
            Return CType(Me.NewRow,SEmpleadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SEmpleadosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SEmpleadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SEmpleadosRowChangedEvent) Is Nothing) Then
                RaiseEvent SEmpleadosRowChanged(Me, New SEmpleadosRowChangeEvent(CType(e.Row,SEmpleadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SEmpleadosRowChangingEvent) Is Nothing) Then
                RaiseEvent SEmpleadosRowChanging(Me, New SEmpleadosRowChangeEvent(CType(e.Row,SEmpleadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SEmpleadosRowDeletedEvent) Is Nothing) Then
                RaiseEvent SEmpleadosRowDeleted(Me, New SEmpleadosRowChangeEvent(CType(e.Row,SEmpleadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SEmpleadosRowDeletingEvent) Is Nothing) Then
                RaiseEvent SEmpleadosRowDeleting(Me, New SEmpleadosRowChangeEvent(CType(e.Row,SEmpleadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSEmpleadosRow(ByVal row As SEmpleadosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As directorDataSet = New directorDataSet()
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
            attribute2.FixedValue = "SEmpleadosDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SEmpleadosCampoSIJPDataTable
        Inherits Global.System.Data.TypedTableBase(Of SEmpleadosCampoSIJPRow)
        
        Private columnEmpleador As Global.System.Data.DataColumn
        
        Private columnLegajo As Global.System.Data.DataColumn
        
        Private columnApellido As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnNombreCampo As Global.System.Data.DataColumn
        
        Private columnExpresion As Global.System.Data.DataColumn
        
        Private columnValor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SEmpleadosCampoSIJP"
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
        Public ReadOnly Property EmpleadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LegajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegajo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApellidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NombreCampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCampo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpresion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosCampoSIJPRowChanging As SEmpleadosCampoSIJPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosCampoSIJPRowChanged As SEmpleadosCampoSIJPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosCampoSIJPRowDeleting As SEmpleadosCampoSIJPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosCampoSIJPRowDeleted As SEmpleadosCampoSIJPRowChangeEventHandler
        
    End Class
    
End Class
