<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wGraph
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents zgc As ZedGraph.ZedGraphControl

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
        Me.zgc = New ZedGraph.ZedGraphControl()
        Me.zgc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zgc.Name = "zgc"
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.zgc)
        Me.Name = "wGraph"
    End Sub
End Class
