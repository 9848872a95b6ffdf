<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class GraphLabelForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GraphLabel As Extensions.gLabel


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
        Me.GraphLabel = New Extensions.gLabel()
        Me.GraphLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphLabel.Name = "GraphLabel"
        Me.GraphLabel.Text = "GraphLabel"
        Me.ClientSize = New System.Drawing.Size(200, 40)
        Me.Controls.Add(Me.GraphLabel)
        Me.Name = "GraphLabelForm"
        Me.Text = "GraphLabelForm"
    End Sub
End Class
