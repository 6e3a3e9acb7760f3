' Partial declaration of an employee form's controls: label and text box pairs for assigned
' remuneration and cost center, plus spouse and child group boxes, each with document type and
' number fields. Because the fields are WithEvents, any method in the class can handle their
' events through a Handles clause.
Imports JRO

Imports System.IO.Path


Partial Friend Class CEmpleado
    Inherits System.Windows.Forms.Form
    Public WithEvents EqtRemuneracionAsignada As System.Windows.Forms.Label
    Public WithEvents TexRemuneracionAsignada As System.Windows.Forms.TextBox
    Public WithEvents EqtCentroCosto As System.Windows.Forms.Label
    ''' <summary>
    ''' Groups the spouse's document type and number boxes under one frame.
    ''' </summary>
    Public WithEvents DiseñoDocumentoConyuge As System.Windows.Forms.GroupBox
    Public WithEvents TexNumeroConyuge As System.Windows.Forms.TextBox
    Public WithEvents TexTipoConyuge As System.Windows.Forms.TextBox
    Public WithEvents EqtNumeroConyuge As System.Windows.Forms.Label
    Public WithEvents EqtTipoDocumentoConyuge As System.Windows.Forms.Label
    ''' <summary>
    ''' Same layout as the spouse group, for a child's document.
    ''' </summary>
    Public WithEvents DiseñoDocumentoHijo As System.Windows.Forms.GroupBox
    Public WithEvents TexNumeroHijo As System.Windows.Forms.TextBox
    Public WithEvents TexTipoHijo As System.Windows.Forms.TextBox
    Public WithEvents EqtNumeroHijo As System.Windows.Forms.Label
    Public WithEvents EqtTipoDocumentoHijo As System.Windows.Forms.Label
    Public WithEvents TexCentroCosto As System.Windows.Forms.TextBox

End Class
