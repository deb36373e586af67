<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValitseLasku
    Inherits System.Windows.Forms.Form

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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LaskutDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnAvaa = New System.Windows.Forms.Button()
        Me.btnPeruuta = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LaskutDataGridView
        '
        Me.LaskutDataGridView.AllowUserToAddRows = False
        Me.LaskutDataGridView.AllowUserToDeleteRows = False
        Me.LaskutDataGridView.ReadOnly = True
        Me.LaskutDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LaskutDataGridView.MultiSelect = False
        Me.LaskutDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.LaskutDataGridView.Size = New System.Drawing.Size(660, 300)
        Me.LaskutDataGridView.Name = "LaskutDataGridView"
        Me.LaskutDataGridView.TabIndex = 0
        '
        'btnAvaa
        '
        Me.btnAvaa.Location = New System.Drawing.Point(482, 322)
        Me.btnAvaa.Size = New System.Drawing.Size(90, 23)
        Me.btnAvaa.Text = "Avaa"
        Me.btnAvaa.UseVisualStyleBackColor = True
        Me.btnAvaa.Name = "btnAvaa"
        Me.btnAvaa.TabIndex = 1
        '
        'btnPeruuta
        '
        Me.btnPeruuta.Location = New System.Drawing.Point(582, 322)
        Me.btnPeruuta.Size = New System.Drawing.Size(90, 23)
        Me.btnPeruuta.Text = "Peruuta"
        Me.btnPeruuta.UseVisualStyleBackColor = True
        Me.btnPeruuta.Name = "btnPeruuta"
        Me.btnPeruuta.TabIndex = 2
        '
        'frmValitseLasku
        '
        Me.AcceptButton = Me.btnAvaa
        Me.CancelButton = Me.btnPeruuta
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 357)
        Me.Controls.Add(Me.btnPeruuta)
        Me.Controls.Add(Me.btnAvaa)
        Me.Controls.Add(Me.LaskutDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmValitseLasku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Laskut"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LaskutDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnAvaa As System.Windows.Forms.Button
    Friend WithEvents btnPeruuta As System.Windows.Forms.Button
End Class
