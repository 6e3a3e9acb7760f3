' Employee data-entry form: the constructor builds the designer controls, then attaches one column
' sorter to both concept lists. Dispose releases the designer container before calling the base
' form. The Boolean and string fields hold per-form state that starts unset.
Imports JRO

Partial Friend Class NEmpleado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A single instance serves both concept lists, so the sort column and order it holds are
    ''' shared between them.
    ''' </summary>
    Private lvwColumnSorter As ListViewColumnSorter

    Private frmEformula As New EFormula()

    Const CmtNoGuardado As String = "No guardó los datos de "
    Const CmtNoGuardadoPregunta As String = ". ¿Desea guardar los datos?"

    ''' <summary>
    ''' Until they are assigned, these strings hold Nothing, so code that reads them must accept
    ''' that starting state.
    ''' </summary>
    Dim ContratacionTipo As String
    Dim JubilacionTipo As String
    Dim NombreCmbCategoria As String
    ''' <summary>
    ''' Like the two flags below it, this starts False until code sets it.
    ''' </summary>
    Dim DatosNoGuardados As Boolean
    Dim DatosNoGuardadosHijo As Boolean
    Dim DatosNoGuardadosConcepto As Boolean

    Public Sub New()
        MyBase.New()

        'Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' This must come after InitializeComponent, which creates the two list views; if it came
        ' earlier, these assignments would reach Nothing.
        lvwColumnSorter = New ListViewColumnSorter()
        Me.TblConceptoDisponible.ListViewItemSorter = lvwColumnSorter
        Me.TblConceptoNuevo.ListViewItemSorter = lvwColumnSorter
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' components can be Nothing, so it is checked before being disposed, and only when
        ' Disposing is True.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether Disposing is True or False, so the base form always gets to release
        ' its own resources.
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents TexLegajo As System.Windows.Forms.TextBox
    Public WithEvents TexApellido As System.Windows.Forms.TextBox
    Public WithEvents TexNombre As System.Windows.Forms.TextBox
    Public WithEvents EqtDomicilio As System.Windows.Forms.Label
    Public WithEvents EqtLocalidad As System.Windows.Forms.Label
    Public WithEvents EqtCP As System.Windows.Forms.Label
    Public WithEvents EqtProvincia As System.Windows.Forms.Label
    Public WithEvents EqtTelefono As System.Windows.Forms.Label
    Public WithEvents EqtNacimiento As System.Windows.Forms.Label
    Public WithEvents EqtFormatoNacimiento As System.Windows.Forms.Label
    Public WithEvents EqtNacionalidad As System.Windows.Forms.Label
    Public WithEvents EqtCivil As System.Windows.Forms.Label
    Public WithEvents EqtEmail As System.Windows.Forms.Label
    Public WithEvents TexNumero As System.Windows.Forms.TextBox
    Public WithEvents OpnEmpleado3 As System.Windows.Forms.RadioButton
    Public WithEvents OpnEmpleado2 As System.Windows.Forms.RadioButton
    Public WithEvents OpnEmpleado1 As System.Windows.Forms.RadioButton
    Public WithEvents OpnEmpleado0 As System.Windows.Forms.RadioButton

End Class
