<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class figure
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pic As System.Windows.Forms.PictureBox

End Class
