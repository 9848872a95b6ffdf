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
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PlotM = New ZedGraph.ZedGraphControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PlotV = New ZedGraph.ZedGraphControl()
        Me.PlotM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlotM.Name = "PlotM"
        Me.PlotV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlotV.Name = "PlotV"
        Me.TabPage1.Controls.Add(Me.PlotM)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage2.Controls.Add(Me.PlotV)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "TabPage2"
        Me.Plots.Controls.Add(Me.TabPage1)
        Me.Plots.Controls.Add(Me.TabPage2)
        Me.Plots.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Plots.Name = "Plots"
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.Plots)
        Me.Name = "PlotForm"
        Me.Text = "PlotForm"
    End Sub
End Class
