<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wGraph
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Public WithEvents zgc As ZedGraph.ZedGraphControl
End Class
