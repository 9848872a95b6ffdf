<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class waitWindow
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents msg As System.Windows.Forms.TextBox
End Class
