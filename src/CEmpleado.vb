Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Printing
Partial Friend Class CEmpleado
    Inherits System.Windows.Forms.Form
#Region "DECLARACIONES"
    ''' <summary>
    ''' One sorter, set on both TblHijos and TblConceptoActual in the constructor, so the one
    ''' that both ColumnClick handlers change is the one each list sorts with.
    ''' </summary>
    Private lvwColumnSorter As ListViewColumnSorter ' Crea una instancia a una 'Columna Clasificador'
    Private InformacionImpresion As String
#Region "Metodos de Impresion"

#End Region

#End Region

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are WithEvents so handlers can bind to them with Handles. Assigning a
    ''' different control to one of these fields moves those handlers to the new control and unhooks
    ''' the old one.
    ''' </summary>
    Public WithEvents CmbEmpleado As System.Windows.Forms.ComboBox
    Public WithEvents EqtApellido As System.Windows.Forms.Label
    Public WithEvents EqtNombre As System.Windows.Forms.Label
    Public WithEvents EqtDomicilio As System.Windows.Forms.Label
    Public WithEvents EqtLocalidad As System.Windows.Forms.Label
    Public WithEvents EqtCP As System.Windows.Forms.Label
    Public WithEvents EqtProvincia As System.Windows.Forms.Label
    Public WithEvents EqtTelefono As System.Windows.Forms.Label
    Public WithEvents EqtNacimiento As System.Windows.Forms.Label
    Public WithEvents EqtFormatoNacimiento As System.Windows.Forms.Label
    Public WithEvents EqtNacionalidad As System.Windows.Forms.Label
    Public WithEvents EqtCivil As System.Windows.Forms.Label
    Public WithEvents EqtEmail1 As System.Windows.Forms.Label
    Public WithEvents TexNombre As System.Windows.Forms.TextBox
    Public WithEvents TexApellido As System.Windows.Forms.TextBox
    Public WithEvents TexTipo As System.Windows.Forms.TextBox
    Public WithEvents TexNumero As System.Windows.Forms.TextBox
    Public WithEvents EqtTipoDocumento As System.Windows.Forms.Label
    Public WithEvents EqtNumero As System.Windows.Forms.Label
    Public WithEvents DiseñoDocumento As System.Windows.Forms.GroupBox
    Public WithEvents TexDomicilio As System.Windows.Forms.TextBox
    Public WithEvents TexLocalidad As System.Windows.Forms.TextBox
    Public WithEvents TexCP As System.Windows.Forms.TextBox
    Public WithEvents TexProvincia As System.Windows.Forms.TextBox
    Public WithEvents TexTelefono As System.Windows.Forms.TextBox
    Public WithEvents TexNacimiento As System.Windows.Forms.TextBox
    Public WithEvents TexNacionalidad As System.Windows.Forms.TextBox
    Public WithEvents TexCivil As System.Windows.Forms.TextBox
    Public WithEvents OrejaEmpleadoTabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents ChcPrevisualizarP As System.Windows.Forms.CheckBox
    Friend WithEvents ChcPrevisualizarE As System.Windows.Forms.CheckBox
    Friend WithEvents ChcPrevisualizarF As System.Windows.Forms.CheckBox
    Friend WithEvents TblHijos As System.Windows.Forms.ListView
    Friend WithEvents TblConceptoActual As System.Windows.Forms.ListView
    Friend WithEvents VnlEmail As System.Windows.Forms.LinkLabel

#Region "EVENTOS FORM"
    ''' <summary>
    ''' Controls declared WithEvents without New stay Nothing until InitializeComponent runs, so the
    ''' sorter assignments below must come after that call or they would fail on a null ListView.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Crea una instancia a una nueva Columna Clasificador
        lvwColumnSorter = New ListViewColumnSorter()
        ' Asigna el ListViewItemSorter al Control ListView
        TblHijos.ListViewItemSorter = lvwColumnSorter

        ' Asigna el ListViewItemSorter al Control ListView
        TblConceptoActual.ListViewItemSorter = lvwColumnSorter
    End Sub
#End Region

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose. When Disposing is False the
        ' call comes from finalization, where other managed objects must not be touched. The
        ' Nothing check covers a form with no designer components in the container.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form must be disposed in every case, whether or not components existed, so that
        ' its window handle and child controls are released.
        MyBase.Dispose(Disposing)
    End Sub

End Class
