' A Windows Forms form whose controls are public WithEvents fields, so event handlers in other
' parts of this partial class can bind to them with Handles clauses. Private Integer, Boolean,
' Single, Double and String fields hold working state that persists across calls for the life of
' one form instance. The constructor builds the controls, and Dispose releases the designer's
' component container before the base form cleans up.
Partial Friend Class ISueldos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them detaches its
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Public WithEvents BtnExportacionSIJP As System.Windows.Forms.Button
    Public WithEvents BtnHijoSueldo As System.Windows.Forms.Button
    Public WithEvents BtnLibro As System.Windows.Forms.Button
    Public WithEvents ListaSueldo As System.Windows.Forms.ListBox
    Public WithEvents TexObservacion As System.Windows.Forms.TextBox
    Public WithEvents TexLiqInvisible As System.Windows.Forms.TextBox
    Public WithEvents ChcConfirmada As System.Windows.Forms.CheckBox
    Public WithEvents TexFechaPeriodo As System.Windows.Forms.TextBox
    Public WithEvents TexFecha As System.Windows.Forms.TextBox
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents TexLiqNeto As System.Windows.Forms.TextBox
    Public WithEvents TexLiqDeduccion As System.Windows.Forms.TextBox
    Public WithEvents TexLiqAdicional As System.Windows.Forms.TextBox
    Public WithEvents TexLiqBruto As System.Windows.Forms.TextBox
    Public WithEvents BtnCalculo As System.Windows.Forms.Button
    Public WithEvents BtnEliminarConcepto As System.Windows.Forms.Button
    Public WithEvents TexInvisible As System.Windows.Forms.TextBox
    Public WithEvents BtnAdicion As System.Windows.Forms.Button
    Public WithEvents BtnModificar As System.Windows.Forms.Button
    Public WithEvents TexHistorico As System.Windows.Forms.TextBox
    Public WithEvents TexNeto As System.Windows.Forms.TextBox
    Public WithEvents TexDeduccion As System.Windows.Forms.TextBox
    Public WithEvents TexAdicional As System.Windows.Forms.TextBox
    Public WithEvents TexBruto As System.Windows.Forms.TextBox
    Public WithEvents ListaEmpleado As System.Windows.Forms.ListBox
    Public WithEvents EqtInvisible As System.Windows.Forms.Label
    Public WithEvents EqtHistorico As System.Windows.Forms.Label
    Public WithEvents EqtNeto As System.Windows.Forms.Label
    Public WithEvents EqtDeduccion As System.Windows.Forms.Label
    Public WithEvents EqtAdicional As System.Windows.Forms.Label
    Public WithEvents EqtBruto As System.Windows.Forms.Label
    Public WithEvents EqtConcepto As System.Windows.Forms.Label
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents Image6 As System.Windows.Forms.PictureBox
    Public WithEvents Image5 As System.Windows.Forms.PictureBox
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents EqtObservacion As System.Windows.Forms.Label
    Public WithEvents EqtLiqInvesible As System.Windows.Forms.Label
    Public WithEvents EqtFechaPeriodo As System.Windows.Forms.Label
    Public WithEvents EqtFecha As System.Windows.Forms.Label
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    Public WithEvents EqtLiqNeto As System.Windows.Forms.Label
    Public WithEvents EqtLiqDeduccion As System.Windows.Forms.Label
    Public WithEvents EqtLiqAdicional As System.Windows.Forms.Label
    Public WithEvents EqtLiqBruto As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents EqtLiquidacion As System.Windows.Forms.Label
    Public WithEvents DisValor As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Form-level working fields start at 0 or False and are never reset by the shown code, so any
    ''' value set by one call is still seen by the next.
    ''' </summary>
    Dim CantidadHojas As Integer
    Dim CambioInterno As Boolean
    Dim ResultadoFormulaCondicional As Boolean

    ''' <summary>
    ''' The four totals are Single, while ResultadoFormula below is Double, so mixing them narrows
    ''' or widens precision on assignment.
    ''' </summary>
    Dim TotalInvisible As Single
    Dim TotalBruto As Single
    Dim TotalAdicional As Single
    Dim TotalDeduccion As Single

    Dim ResultadoFormula As Double
    Dim ResultadoFuncion As Single
    Dim CalculoCampo As Boolean
    Dim InformacionImpresion As String

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, since every control field
    ''' is Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False on the finalizer path, where managed components must not be touched,
        ' and components stays Nothing when the designer created no components.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own resources are always released.
        MyBase.Dispose(Disposing)
    End Sub
End Class
