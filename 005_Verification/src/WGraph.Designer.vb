<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wGraph
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents zgc As ZedGraph.ZedGraphControl
End Class
