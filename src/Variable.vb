' Keeps program-wide state in public module members, so any code in the project can read and write
' it without passing references. The form fields are created when the module is first used, which
' makes each one a single shared instance for the whole run. DataTables and OleDbDataAdapters are
' declared in parallel numbered groups and stay Nothing until they are assigned. String fields
' also start as Nothing.
Imports System.Data.OleDb

Module Variable
    Public frmIClave As IClave = New IClave()
    Public frmMaestro As Maestro = New Maestro()
    Public frmMHijoS As MHijoS = New MHijoS()
    Public frmNHijoS As NHijoS = New NHijoS()
    Public frmNCategoria As NCategoria = New NCategoria()
    Public frmNCentroCosto As NCentroCosto = New NCentroCosto()
    Public frmISueldos As ISueldos = New ISueldos()
    ''' <summary>
    ''' The bound 500 is the highest index, not the element count, so the array has 501 Integer
    ''' slots, 0 through 500, all starting at 0.
    ''' </summary>
    Public Conceptos(500) As Integer
    Public Ciclo As Integer
    Public GlbEcuacionModificada As String
    Public GlbListaSueldo As String
    Public GlbTexFecha As String
    Public GlbTexFechaPeriodo As String
    Public GlbCantidadConceptosTope As Long
    Public GlbLiquidacionAbrir As String
    Public ContrasenPrincipal As String
    Public ContrasenPrincipalGral As String
    Public ContrasenSueldo As String
    ''' <summary>
    ''' Holds Nothing until assigned, so it cannot be added to a table or read from before some code
    ''' sets it.
    ''' </summary>
    Public CFormula As DataColumn
    Public TTbl As DataTable
    Public TTbl2 As DataTable
    Public TTbl3 As DataTable
    Public TTbl4 As DataTable
    Public TTbl5 As DataTable
    Public TTbl6 As DataTable
    Public TTbl7 As DataTable
    Public TConfiguracion As DataTable
    Public TConfiguracion2 As DataTable
    Public TEmpresas As DataTable
    Public TEmpresas2 As DataTable
    ''' <summary>
    ''' Each adapter is Nothing until created, and it needs a command set on it before Fill or
    ''' Update can run against its matching table.
    ''' </summary>
    Public BDTbl As OleDbDataAdapter
    Public BDTbl2 As OleDbDataAdapter
    Public BDTbl3 As OleDbDataAdapter
    Public BDTbl4 As OleDbDataAdapter
    Public BDTbl5 As OleDbDataAdapter
    Public BDTbl6 As OleDbDataAdapter
    Public BDTbl7 As OleDbDataAdapter
    Public BDConfiguracion As OleDbDataAdapter
    Public BDConfiguracion2 As OleDbDataAdapter
    Public BDEmpresas As OleDbDataAdapter
    Public BDEmpresas2 As OleDbDataAdapter
    Public TTblSueldo As DataTable
    Public TTblSueldo2 As DataTable
    Public TTblSueldo3 As DataTable
    Public TTblSueldo4 As DataTable
    Public TTblSueldo5 As DataTable
    Public TTblSueldo6 As DataTable
    Public TTblSueldo7 As DataTable
    Public TTblSueldo8 As DataTable
    Public TTblSueldo9 As DataTable
    Public TTblSueldo10 As DataTable
    Public TTblDemo As DataTable
    Public TTblDemo2 As DataTable
    Public TTblDemo3 As DataTable
    Public TTblDemo4 As DataTable
    Public TTblDemo5 As DataTable
    Public BDTblSueldo As OleDbDataAdapter
    Public BDTblSueldo2 As OleDbDataAdapter
    Public BDTblSueldo3 As OleDbDataAdapter
    Public BDTblSueldo4 As OleDbDataAdapter
    Public BDTblSueldo5 As OleDbDataAdapter
    Public BDTblSueldo6 As OleDbDataAdapter
    Public BDTblSueldo7 As OleDbDataAdapter
    Public BDTblSueldo8 As OleDbDataAdapter
    Public BDTblSueldo9 As OleDbDataAdapter
    Public BDTblSueldo10 As OleDbDataAdapter
    Public BDTblDemo As OleDbDataAdapter
    Public BDTblDemo2 As OleDbDataAdapter
    Public BDTblDemo3 As OleDbDataAdapter
    Public BDTblDemo4 As OleDbDataAdapter
    Public BDTblDemo5 As OleDbDataAdapter
    Public TTValores As DataTable
    Public BDValores As OleDbDataAdapter
    ''' <summary>
    ''' Boolean fields without an initializer start False.
    ''' </summary>
    Public Cancelar As Boolean
    Public CancelarOperacion As Boolean
    Public MaestroVentana As Boolean
    Public BloqueoTbl As Boolean
    Public ClaveAcceso As Boolean
    Public EstadoPrograma As String
    Public Evaluacion As Boolean
    ''' <summary>
    ''' These two start True, unlike the other flags in this module.
    ''' </summary>
    Public ActualizacionSoftwareSi As Boolean = True
    Public ActualizacionVersionSi As Boolean = True
    Public ActualizacionDeshabilitado As Boolean = False
    Public Directorio As String
    Public CmtExpiro As String
    Public Mayuscula As Boolean
    Public CambiarPunto As Boolean
    Public BorrarDatoNuevoRegistro As Boolean
    Public Ruta As String
    ''' <summary>
    ''' These are compile-time constants, so unlike every other member here they cannot be
    ''' reassigned at run time.
    ''' </summary>
    Public Const Numerics As String = "Numeric"
    Public Const Dates As String = "Date"
    Public Const SinCategoria As String = "Sin Categoría"
    Public Const CmtMailto As String = "mailto:"
End Module
