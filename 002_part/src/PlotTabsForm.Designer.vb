<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PlotTabsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Plots As System.Windows.Forms.TabControl
    Friend WithEvents TabMoment As System.Windows.Forms.TabPage
    Friend WithEvents MomentGraph As ZedGraph.ZedGraphControl
    Friend WithEvents TabShear As System.Windows.Forms.TabPage
    Friend WithEvents ShearGraph As ZedGraph.ZedGraphControl

End Class
