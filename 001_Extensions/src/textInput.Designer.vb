<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textInput
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents textI As System.Windows.Forms.TextBox

    Friend WithEvents OKbutt As Button
    Friend WithEvents cancelButt As Button
End Class
