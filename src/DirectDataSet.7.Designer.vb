Option Strict Off
Option Explicit On

Partial Public Class DirectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SEmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of SEmpleadosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumeroConyugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroConyuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NacimientoConyugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacimientoConyuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NacionalidadConyugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacionalidadConyuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpcionJubilacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcionJubilacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AFJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SituacionSIJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSituacionSIJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CondicionSIJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondicionSIJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActividadSIJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActividadSIJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZonaSIJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZonaSIJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContratacionSIJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContratacionSIJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OSocialSIJPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSocialSIJP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObservacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SEmpleadosRow
            Get
                Return CType(Me.Rows(index),SEmpleadosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosRowChanging As SEmpleadosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosRowChanged As SEmpleadosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosRowDeleting As SEmpleadosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SEmpleadosRowDeleted As SEmpleadosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSEmpleadosRow(ByVal row As SEmpleadosRow)
            Me.Rows.Add(row)
        End Sub
        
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
        
    End Class
    
End Class
