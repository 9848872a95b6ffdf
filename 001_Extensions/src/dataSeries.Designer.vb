<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dataSeries
    Inherits System.Windows.Forms.Form

    Friend WithEvents dataR As System.Windows.Forms.DataGridView
    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents pName As DataGridViewTextBoxColumn
    Friend WithEvents pValue As DataGridViewComboBoxColumn
    Friend WithEvents AllButt As Button
    Friend WithEvents pasteComm As ContextMenuStrip
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents addButt As Button
End Class
