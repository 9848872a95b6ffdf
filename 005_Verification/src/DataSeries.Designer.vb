<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dataSeries
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dataR As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents pName As DataGridViewTextBoxColumn
    Friend WithEvents pValue As DataGridViewComboBoxColumn
    Friend WithEvents AllButt As Button
    Friend WithEvents pasteComm As ContextMenuStrip
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem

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

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dataR = New System.Windows.Forms.DataGridView()
        Me.pName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pValue = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.pasteComm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AllButt = New System.Windows.Forms.Button()
        CType(Me.dataR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pasteComm.SuspendLayout()
        Me.SuspendLayout()
        '
        'dataR
        '
        Me.dataR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dataR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pName, Me.pValue})
        Me.dataR.ContextMenuStrip = Me.pasteComm
        Me.dataR.Location = New System.Drawing.Point(12, 12)
        Me.dataR.Name = "dataR"
        Me.dataR.Size = New System.Drawing.Size(360, 300)
        Me.dataR.TabIndex = 0
        '
        'pName
        '
        Me.pName.HeaderText = "Name"
        Me.pName.Name = "pName"
        '
        'pValue
        '
        Me.pValue.HeaderText = "Value"
        Me.pValue.Name = "pValue"
        '
        'pasteComm
        '
        Me.pasteComm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteToolStripMenuItem})
        Me.pasteComm.Name = "pasteComm"
        Me.pasteComm.Size = New System.Drawing.Size(103, 26)
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(297, 326)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        '
        'AllButt
        '
        Me.AllButt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AllButt.Location = New System.Drawing.Point(12, 326)
        Me.AllButt.Name = "AllButt"
        Me.AllButt.Size = New System.Drawing.Size(75, 23)
        Me.AllButt.TabIndex = 1
        Me.AllButt.Text = "All"
        '
        'dataSeries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 361)
        Me.Controls.Add(Me.AllButt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dataR)
        Me.Name = "dataSeries"
        Me.Text = "dataSeries"
        CType(Me.dataR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pasteComm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
