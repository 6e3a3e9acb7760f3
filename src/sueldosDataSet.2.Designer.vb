Option Strict Off
Option Explicit On

Partial Public Class sueldosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DescripcionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DescripcionRow)
        
        Private columnNombreSueldo As Global.System.Data.DataColumn
        
        Private columnFechaDerecha As Global.System.Data.DataColumn
        
        Private columnFechaPeriodoDerecho As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnEmpleador As Global.System.Data.DataColumn
        
        Private columnDomicilio As Global.System.Data.DataColumn
        
        Private columnActividad As Global.System.Data.DataColumn
        
        Private columnLugarPago As Global.System.Data.DataColumn
        
        Private columnDocEmpleador1 As Global.System.Data.DataColumn
        
        Private columnCUIT As Global.System.Data.DataColumn
        
        Private columnDocEmpleador2 As Global.System.Data.DataColumn
        
        Private columnInscripcion As Global.System.Data.DataColumn
        
        Private columnDocEmpleador3 As Global.System.Data.DataColumn
        
        Private columnCaja As Global.System.Data.DataColumn
        
        Private columnConfirmado As Global.System.Data.DataColumn
        
        Private columnDocEmpleadoA As Global.System.Data.DataColumn
        
        Private columnPeriodoDeposito As Global.System.Data.DataColumn
        
        Private columnFechaDeposito As Global.System.Data.DataColumn
        
        Private columnBancoDeposito As Global.System.Data.DataColumn
        
        Private columnGranTotalNeto As Global.System.Data.DataColumn
        
        Private columnDocEmpleado1 As Global.System.Data.DataColumn
        
        Private columnDocEmpleado2 As Global.System.Data.DataColumn
        
        Private columnDocEmpleado3 As Global.System.Data.DataColumn
        
        Private columnDocEmpleado4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocEmpleado4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocEmpleado4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DescripcionRow
            Get
                Return CType(Me.Rows(index),DescripcionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DescripcionRowChanging As DescripcionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DescripcionRowChanged As DescripcionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DescripcionRowDeleting As DescripcionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DescripcionRowDeleted As DescripcionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDescripcionRow(ByVal row As DescripcionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDescripcionRow( _
                    ByVal NombreSueldo As String,  _
                    ByVal FechaDerecha As Date,  _
                    ByVal FechaPeriodoDerecho As Date,  _
                    ByVal Descripcion As String,  _
                    ByVal Empleador As String,  _
                    ByVal Domicilio As String,  _
                    ByVal Actividad As String,  _
                    ByVal LugarPago As String,  _
                    ByVal DocEmpleador1 As String,  _
                    ByVal CUIT As String,  _
                    ByVal DocEmpleador2 As String,  _
                    ByVal Inscripcion As String,  _
                    ByVal DocEmpleador3 As String,  _
                    ByVal Caja As String,  _
                    ByVal Confirmado As Boolean,  _
                    ByVal DocEmpleadoA As String,  _
                    ByVal PeriodoDeposito As String,  _
                    ByVal FechaDeposito As Date,  _
                    ByVal BancoDeposito As String,  _
                    ByVal GranTotalNeto As Single,  _
                    ByVal DocEmpleado1 As String,  _
                    ByVal DocEmpleado2 As String,  _
                    ByVal DocEmpleado3 As String,  _
                    ByVal DocEmpleado4 As String) As DescripcionRow
            Dim rowDescripcionRow As DescripcionRow = CType(Me.NewRow,DescripcionRow)
            Dim columnValuesArray() As Object = New Object() {NombreSueldo, FechaDerecha, FechaPeriodoDerecho, Descripcion, Empleador, Domicilio, Actividad, LugarPago, DocEmpleador1, CUIT, DocEmpleador2, Inscripcion, DocEmpleador3, Caja, Confirmado, DocEmpleadoA, PeriodoDeposito, FechaDeposito, BancoDeposito, GranTotalNeto, DocEmpleado1, DocEmpleado2, DocEmpleado3, DocEmpleado4}
            rowDescripcionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDescripcionRow)
            Return rowDescripcionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNombreSueldo(ByVal NombreSueldo As String) As DescripcionRow
            Return CType(Me.Rows.Find(New Object() {NombreSueldo}),DescripcionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DescripcionDataTable = CType(MyBase.Clone,DescripcionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DescripcionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNombreSueldo = MyBase.Columns("NombreSueldo")
            Me.columnFechaDerecha = MyBase.Columns("FechaDerecha")
            Me.columnFechaPeriodoDerecho = MyBase.Columns("FechaPeriodoDerecho")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEmpleador = MyBase.Columns("Empleador")
            Me.columnDomicilio = MyBase.Columns("Domicilio")
            Me.columnActividad = MyBase.Columns("Actividad")
            Me.columnLugarPago = MyBase.Columns("LugarPago")
            Me.columnDocEmpleador1 = MyBase.Columns("DocEmpleador1")
            Me.columnCUIT = MyBase.Columns("CUIT")
            Me.columnDocEmpleador2 = MyBase.Columns("DocEmpleador2")
            Me.columnInscripcion = MyBase.Columns("Inscripcion")
            Me.columnDocEmpleador3 = MyBase.Columns("DocEmpleador3")
            Me.columnCaja = MyBase.Columns("Caja")
            Me.columnConfirmado = MyBase.Columns("Confirmado")
            Me.columnDocEmpleadoA = MyBase.Columns("DocEmpleadoA")
            Me.columnPeriodoDeposito = MyBase.Columns("PeriodoDeposito")
            Me.columnFechaDeposito = MyBase.Columns("FechaDeposito")
            Me.columnBancoDeposito = MyBase.Columns("BancoDeposito")
            Me.columnGranTotalNeto = MyBase.Columns("GranTotalNeto")
            Me.columnDocEmpleado1 = MyBase.Columns("DocEmpleado1")
            Me.columnDocEmpleado2 = MyBase.Columns("DocEmpleado2")
            Me.columnDocEmpleado3 = MyBase.Columns("DocEmpleado3")
            Me.columnDocEmpleado4 = MyBase.Columns("DocEmpleado4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNombreSueldo = New Global.System.Data.DataColumn("NombreSueldo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSueldo)
            Me.columnFechaDerecha = New Global.System.Data.DataColumn("FechaDerecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDerecha)
            Me.columnFechaPeriodoDerecho = New Global.System.Data.DataColumn("FechaPeriodoDerecho", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPeriodoDerecho)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEmpleador = New Global.System.Data.DataColumn("Empleador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleador)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnActividad = New Global.System.Data.DataColumn("Actividad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActividad)
            Me.columnLugarPago = New Global.System.Data.DataColumn("LugarPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarPago)
            Me.columnDocEmpleador1 = New Global.System.Data.DataColumn("DocEmpleador1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleador1)
            Me.columnCUIT = New Global.System.Data.DataColumn("CUIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUIT)
            Me.columnDocEmpleador2 = New Global.System.Data.DataColumn("DocEmpleador2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleador2)
            Me.columnInscripcion = New Global.System.Data.DataColumn("Inscripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscripcion)
            Me.columnDocEmpleador3 = New Global.System.Data.DataColumn("DocEmpleador3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleador3)
            Me.columnCaja = New Global.System.Data.DataColumn("Caja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja)
            Me.columnConfirmado = New Global.System.Data.DataColumn("Confirmado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmado)
            Me.columnDocEmpleadoA = New Global.System.Data.DataColumn("DocEmpleadoA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleadoA)
            Me.columnPeriodoDeposito = New Global.System.Data.DataColumn("PeriodoDeposito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodoDeposito)
            Me.columnFechaDeposito = New Global.System.Data.DataColumn("FechaDeposito", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDeposito)
            Me.columnBancoDeposito = New Global.System.Data.DataColumn("BancoDeposito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoDeposito)
            Me.columnGranTotalNeto = New Global.System.Data.DataColumn("GranTotalNeto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGranTotalNeto)
            Me.columnDocEmpleado1 = New Global.System.Data.DataColumn("DocEmpleado1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleado1)
            Me.columnDocEmpleado2 = New Global.System.Data.DataColumn("DocEmpleado2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleado2)
            Me.columnDocEmpleado3 = New Global.System.Data.DataColumn("DocEmpleado3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleado3)
            Me.columnDocEmpleado4 = New Global.System.Data.DataColumn("DocEmpleado4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEmpleado4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNombreSueldo}, true))
            Me.columnNombreSueldo.AllowDBNull = false
            Me.columnNombreSueldo.Unique = true
            Me.columnNombreSueldo.MaxLength = 50
            Me.columnDescripcion.MaxLength = 80
            Me.columnEmpleador.MaxLength = 40
            Me.columnDomicilio.MaxLength = 50
            Me.columnActividad.MaxLength = 50
            Me.columnLugarPago.MaxLength = 50
            Me.columnDocEmpleador1.MaxLength = 20
            Me.columnCUIT.MaxLength = 15
            Me.columnDocEmpleador2.MaxLength = 20
            Me.columnInscripcion.MaxLength = 15
            Me.columnDocEmpleador3.MaxLength = 20
            Me.columnCaja.MaxLength = 15
            Me.columnDocEmpleadoA.MaxLength = 6
            Me.columnPeriodoDeposito.MaxLength = 25
            Me.columnBancoDeposito.MaxLength = 30
            Me.columnDocEmpleado1.MaxLength = 6
            Me.columnDocEmpleado2.MaxLength = 6
            Me.columnDocEmpleado3.MaxLength = 6
            Me.columnDocEmpleado4.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDescripcionRow() As DescripcionRow
            Return CType(Me.NewRow,DescripcionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DescripcionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DescripcionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DescripcionRowChanged(Me, New DescripcionRowChangeEvent(CType(e.Row,DescripcionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DescripcionRowChanging(Me, New DescripcionRowChangeEvent(CType(e.Row,DescripcionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DescripcionRowDeleted(Me, New DescripcionRowChangeEvent(CType(e.Row,DescripcionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DescripcionRowDeleting(Me, New DescripcionRowChangeEvent(CType(e.Row,DescripcionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDescripcionRow(ByVal row As DescripcionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As sueldosDataSet = New sueldosDataSet()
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
            attribute2.FixedValue = "DescripcionDataTable"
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
    Partial Public Class EmpleadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpleadoRow)
        
        Private columnNombreSueldo As Global.System.Data.DataColumn
        
        Private columnLegajo As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnIngresoDerecho As Global.System.Data.DataColumn
        
        Private columnEgreso As Global.System.Data.DataColumn
        
        Private columnSector As Global.System.Data.DataColumn
        
        Private columnEstadoCivil As Global.System.Data.DataColumn
        
        Private columnCategoria As Global.System.Data.DataColumn
        
        Private columnRemuneracionAsignada As Global.System.Data.DataColumn
        
        Private columnCargo As Global.System.Data.DataColumn
        
        Private columnCUIL As Global.System.Data.DataColumn
        
        Private columnCentroCosto As Global.System.Data.DataColumn
        
        Private columnSituacionSIJP As Global.System.Data.DataColumn
        
        Private columnCondicionSIJP As Global.System.Data.DataColumn
        
        Private columnActividadSIJP As Global.System.Data.DataColumn
        
        Private columnZonaSIJP As Global.System.Data.DataColumn
        
        Private columnContratacionSIJP As Global.System.Data.DataColumn
        
        Private columnOSocialSIJP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Empleado"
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
        Public ReadOnly Property NombreSueldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreSueldo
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
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IngresoDerechoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoDerecho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EgresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEgreso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstadoCivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoCivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RemuneracionAsignadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemuneracionAsignada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargo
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
        Public ReadOnly Property CentroCostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentroCosto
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
        
    End Class
    
End Class
