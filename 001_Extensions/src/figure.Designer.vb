<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class figure
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pic As System.Windows.Forms.PictureBox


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
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pic.Name = "pic"
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.pic)
        Me.Name = "figure"
    End Sub
End Class
