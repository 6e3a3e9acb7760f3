' Backs a Windows Forms window for salary listings with its constructor, disposal and control
' fields. The fields include option buttons, check boxes, list boxes, a print document and
' print-preview check box, a list view and progress bar beside an Excel export button, and several
' group boxes. The constructor runs InitializeComponent first, and Dispose releases the component
' container before the base Form cleans up.
Imports System.Drawing.Printing 'permite el acceso a impresora
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Data.Odbc
Partial Friend Class LSueldos
    Inherits System.Windows.Forms.Form

#Region "Variables Globales del Listado de Empleado"
    ''' <summary>
    ''' Declared with Dim at class level, so it is Private to this form.
    ''' </summary>
    Dim InformacionImpresion As String
#End Region

    ''' <summary>
    ''' Control fields start as Nothing, so setup that touches them belongs after the
    ''' InitializeComponent call.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, and components may be Nothing, so
        ' both are checked before releasing owned components.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the base Form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new object to a
    ''' field moves those handlers to it.
    ''' </summary>
    Public WithEvents OpnTbl As System.Windows.Forms.RadioButton
    Public WithEvents OpnTotal As System.Windows.Forms.RadioButton
    Public WithEvents OpnEmpleado As System.Windows.Forms.RadioButton
    Public WithEvents OpnSueldo As System.Windows.Forms.RadioButton
    Public WithEvents ChcDatoEmpleado As System.Windows.Forms.CheckBox
    Public WithEvents ChcTotal As System.Windows.Forms.CheckBox
    Public WithEvents ChcDescripcion As System.Windows.Forms.CheckBox
    Public WithEvents DisOpn As System.Windows.Forms.GroupBox
    Public WithEvents ListaSueldo As System.Windows.Forms.ListBox
    Public WithEvents DisSueldos As System.Windows.Forms.GroupBox
    Public WithEvents ListaConcepto As System.Windows.Forms.ListBox
    Public WithEvents OpnNoseleccionConcepto As System.Windows.Forms.RadioButton
    Public WithEvents OpnSeleccionConcepto As System.Windows.Forms.RadioButton
    Public WithEvents DisConcepto As System.Windows.Forms.GroupBox
    Public WithEvents ListaEmpleado As System.Windows.Forms.ListBox
    Public WithEvents DisEmpleado As System.Windows.Forms.GroupBox
    Public WithEvents BtnImprimirLista As System.Windows.Forms.Button
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
    Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
    Friend WithEvents DisExcel As System.Windows.Forms.GroupBox
    Friend WithEvents TblExportacion As System.Windows.Forms.ListView
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents BtnExportarExcel As System.Windows.Forms.Button
    Public WithEvents Imagen3 As System.Windows.Forms.PictureBox
    Public WithEvents DisTipo As System.Windows.Forms.GroupBox
    Public WithEvents OpnRetencion As System.Windows.Forms.RadioButton
    Public WithEvents OpnExenta As System.Windows.Forms.RadioButton
    Public WithEvents OpnDeduccion As System.Windows.Forms.RadioButton
    Public WithEvents OpnInvisible As System.Windows.Forms.RadioButton
    Public WithEvents OpnCentro As System.Windows.Forms.RadioButton
End Class
