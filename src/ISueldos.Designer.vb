Partial Class ISueldos
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtnRecibos As System.Windows.Forms.Button
    Friend WithEvents BtnCImpresionR As System.Windows.Forms.Button
    Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
    Friend WithEvents SaveFileDialogo As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TblConcepto As System.Windows.Forms.ListView
    Friend WithEvents PrintDocumento2R As System.Drawing.Printing.PrintDocument
    Friend WithEvents Chc2Recibos As System.Windows.Forms.CheckBox
End Class
