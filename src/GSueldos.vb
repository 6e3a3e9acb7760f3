' Declares a Windows Forms dialog's controls and working state, builds the form when it is
' constructed and releases its component container when it is disposed. The Imports lets
' System.Math members be called without qualification anywhere in this file. Controls are exposed
' as fields so their events can be bound with Handles clauses.
Imports System.Math

Partial Friend Class GSueldos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so a method can handle its events through a Handles
    ''' clause, and assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Public WithEvents BtnCancelar As System.Windows.Forms.Button
    Public WithEvents CmbFechaPeriodo As System.Windows.Forms.ComboBox
    Public WithEvents TexObservacion As System.Windows.Forms.TextBox
    Public WithEvents TexFecha As System.Windows.Forms.TextBox
    Public WithEvents TexNombre As System.Windows.Forms.TextBox
    Public WithEvents EqtFechaPeriodo As System.Windows.Forms.Label
    Public WithEvents EqtObservacion As System.Windows.Forms.Label
    Public WithEvents EqtFormatoFecha As System.Windows.Forms.Label
    Public WithEvents EqtFecha As System.Windows.Forms.Label
    Public WithEvents EqtNombre As System.Windows.Forms.Label
    Public WithEvents DiseñoNombre As System.Windows.Forms.GroupBox
    Public WithEvents TexValor As System.Windows.Forms.TextBox
    Public WithEvents TexValorMulti As System.Windows.Forms.TextBox
    Public WithEvents TexConcepto As System.Windows.Forms.TextBox
    Public WithEvents TexEmpleadoValor As System.Windows.Forms.TextBox
    Public WithEvents EqtCorreccion As System.Windows.Forms.Label
    Public WithEvents EqtIngresado As System.Windows.Forms.Label
    Public WithEvents EqtValor As System.Windows.Forms.Label
    Public WithEvents EqtValorMulti As System.Windows.Forms.Label
    Public WithEvents EqtConcepto As System.Windows.Forms.Label
    Public WithEvents EqtEmpleadoValor As System.Windows.Forms.Label
    Public WithEvents DiseñoDatos As System.Windows.Forms.GroupBox
    Public WithEvents BtnDatos As System.Windows.Forms.Button
    Public WithEvents BtnCalculo As System.Windows.Forms.Button
    Public WithEvents Image5 As System.Windows.Forms.PictureBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents DiseñoSeleccion As System.Windows.Forms.GroupBox
    Public WithEvents ListaEmpleado As System.Windows.Forms.ListBox
    Public WithEvents OpnNoSeleccionEmpleado As System.Windows.Forms.RadioButton
    Public WithEvents OpnSeleccionEmpleado As System.Windows.Forms.RadioButton
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents DiseñoEmpleado As System.Windows.Forms.GroupBox
    Public WithEvents OpnSeleccion As System.Windows.Forms.RadioButton
    Public WithEvents OpnTodosEmpleado As System.Windows.Forms.RadioButton
    Public WithEvents DiseñoConcepto As System.Windows.Forms.GroupBox
    Public WithEvents OpnNoAlternativo As System.Windows.Forms.RadioButton
    Public WithEvents OpnTodosConcepto As System.Windows.Forms.RadioButton
    Public WithEvents BotonCForm As System.Windows.Forms.Button
    Public WithEvents Imagen2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TblConcepto is Friend rather than Public, so only code in the same assembly can reach it.
    ''' </summary>
    Friend WithEvents TblConcepto As System.Windows.Forms.ListView

    ''' <summary>
    ''' These state fields start at the language defaults: zero for the numeric ones, False for the
    ''' flags and Nothing for NumeroEscrito.
    ''' </summary>
    Private ListaEmpleadoIndiceGeneral As Integer
    Private ListaEmpleadoConceptoIndiceGeneral As Integer
    Private OperacionCancelar As Boolean
    ''' <summary>
    ''' ResultadoFormula is a Double while ResultadoFuncion and the four totals are Single, so
    ''' copying a value into them keeps only about seven significant digits.
    ''' </summary>
    Private ResultadoFormula As Double
    Private ResultadoFormulaCondicional As Boolean
    Private ResultadoFuncion As Single
    Private TotalInvisible, TotalBruto, TotalAdicional, TotalDeduccion As Single
    Private ConRedondeoNeto As Boolean
    Private NumeroEscrito As String
    Private CalculoRealizado As Boolean
    Private ValoresRealizado As Boolean
    Private IngresoRealizado As Boolean
    Private FilaTblConcepto As Integer

    Public Sub New()
        ' The base Form constructor runs first, then InitializeComponent.
        MyBase.New
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' components is disposed only when Disposing is True, meaning an explicit Dispose call
        ' rather than finalization, and only if the container exists.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so the container is released before the form's own resources.
        MyBase.Dispose(Disposing)
    End Sub
End Class
