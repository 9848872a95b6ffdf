<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class waitWindow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents msg As TextBox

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
        Me.msg = New System.Windows.Forms.TextBox()
        Me.msg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.msg.Multiline = True
        Me.msg.ReadOnly = True
        Me.msg.Name = "msg"
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.msg)
        Me.Name = "waitWindow"
    End Sub
End Class
