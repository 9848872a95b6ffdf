<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textInput
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Friend WithEvents textI As System.Windows.Forms.TextBox

    Friend WithEvents OKbutt As Button
    Friend WithEvents cancelButt As Button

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
        Me.textI = New System.Windows.Forms.TextBox()
        Me.OKbutt = New System.Windows.Forms.Button()
        Me.cancelButt = New System.Windows.Forms.Button()
        Me.textI.Location = New System.Drawing.Point(12, 12)
        Me.textI.Name = "textI"
        Me.textI.Size = New System.Drawing.Size(260, 20)
        Me.OKbutt.Location = New System.Drawing.Point(116, 40)
        Me.OKbutt.Name = "OKbutt"
        Me.OKbutt.Text = "OK"
        Me.cancelButt.Location = New System.Drawing.Point(197, 40)
        Me.cancelButt.Name = "cancelButt"
        Me.cancelButt.Text = "Cancel"
        Me.AcceptButton = Me.OKbutt
        Me.CancelButton = Me.cancelButt
        Me.ClientSize = New System.Drawing.Size(284, 75)
        Me.Controls.Add(Me.textI)
        Me.Controls.Add(Me.OKbutt)
        Me.Controls.Add(Me.cancelButt)
        Me.Name = "textInput"
    End Sub
End Class
