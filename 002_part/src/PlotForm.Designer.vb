<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PlotForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Plots As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PlotM As Global.ZedGraph.ZedGraphControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PlotV As Global.ZedGraph.ZedGraphControl
End Class
