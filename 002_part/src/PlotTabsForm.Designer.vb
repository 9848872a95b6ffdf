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


    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Plots = New System.Windows.Forms.TabControl()
        Me.TabMoment = New System.Windows.Forms.TabPage()
        Me.MomentGraph = New ZedGraph.ZedGraphControl()
        Me.TabShear = New System.Windows.Forms.TabPage()
        Me.ShearGraph = New ZedGraph.ZedGraphControl()
        Me.MomentGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MomentGraph.Name = "MomentGraph"
        Me.ShearGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShearGraph.Name = "ShearGraph"
        Me.TabMoment.Controls.Add(Me.MomentGraph)
        Me.TabMoment.Name = "TabMoment"
        Me.TabMoment.Text = "TabMoment"
        Me.TabShear.Controls.Add(Me.ShearGraph)
        Me.TabShear.Name = "TabShear"
        Me.TabShear.Text = "TabShear"
        Me.Plots.Controls.Add(Me.TabMoment)
        Me.Plots.Controls.Add(Me.TabShear)
        Me.Plots.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Plots.Name = "Plots"
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.Plots)
        Me.Name = "PlotTabsForm"
        Me.Text = "PlotTabsForm"
    End Sub
End Class
