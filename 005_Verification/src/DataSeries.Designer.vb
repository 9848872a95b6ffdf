<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dataSeries
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dataR As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents pName As DataGridViewTextBoxColumn
    Friend WithEvents pValue As DataGridViewComboBoxColumn
    Friend WithEvents AllButt As Button
    Friend WithEvents pasteComm As ContextMenuStrip
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
End Class
