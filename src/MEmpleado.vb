Partial Friend Class MEmpleado
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Created once in the constructor and then only referenced by the list views, so it lives as
    ''' long as the form.
    ''' </summary>
    Private lvwColumnSorter As ListViewColumnSorter

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents CmbEmpleado As System.Windows.Forms.ComboBox
    Public WithEvents BtnGuarDat As System.Windows.Forms.Button
    Public WithEvents EqtCivil As System.Windows.Forms.Label
    Public WithEvents EqtNacionalidad As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers run after MyBase.New and before InitializeComponent, so this EFormula
    ''' instance exists before any control does. One is created per MEmpleado instance and reused
    ''' for its whole lifetime.
    ''' </summary>
    Private frmEformula As New EFormula
    ''' <summary>
    ''' The trailing space lets callers append a section or employee name directly after the text.
    ''' </summary>
    Const CmtNoGuardoDato As String = "No guardó los datos de "
    ''' <summary>
    ''' Like the other Boolean fields, this starts as False until code sets it.
    ''' </summary>
    Private BorrarPorCambioNombre As Boolean
    Private Numero As Integer

    ''' <summary>
    ''' These flags all start as False, so a freshly built form reports nothing unsaved until an
    ''' edit sets one.
    ''' </summary>
    Private DatosNoGuardados As Boolean
    Private DatosNoGuardadosHijo As Boolean
    Private DatosNoGuardadosConcepto As Boolean
    Private DatosNoGuardadosCampo As Boolean
    Private DatosNoGuardadosModifConcepto As Boolean
    Private SeleccionEmpleado As String
    Private CancelarCmb As Boolean

    ''' <summary>
    ''' Builds the controls first, then attaches the shared column sorter to the field, concept
    ''' and children lists.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' One sorter instance serves all four lists below. Any column or order it keeps is
        ' shared, so sorting one list by a column also changes how the others compare their
        ' items the next time they sort.
        lvwColumnSorter = New ListViewColumnSorter()
        ' This must come after InitializeComponent, since the list views only exist once the
        ' designer code has created them; assigning earlier would hit Nothing.
        TblCampo.ListViewItemSorter = lvwColumnSorter
        ' TblConceptoActual and TblConceptoDisponible share the comparer with TblCampo, so it must
        ' handle the columns of all these lists.
        TblConceptoActual.ListViewItemSorter = lvwColumnSorter
        TblConceptoDisponible.ListViewItemSorter = lvwColumnSorter
        TblHijo.ListViewItemSorter = lvwColumnSorter
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The components container is only created when the designer adds a component that needs
        ' it, so it can be Nothing here. When Disposing is False the call comes from finalization
        ' and managed objects must not be touched.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in both cases, so the base form always releases its own handle and child
        ' controls even when there is no components container.
        MyBase.Dispose(Disposing)
    End Sub
End Class
