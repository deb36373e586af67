<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValitseAsiakas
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
        Me.AsiakkaatDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnValitse = New System.Windows.Forms.Button()
        Me.btnPeruuta = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AsiakkaatDataGridView
        '
        Me.AsiakkaatDataGridView.AllowUserToAddRows = False
        Me.AsiakkaatDataGridView.AllowUserToDeleteRows = False
        Me.AsiakkaatDataGridView.ReadOnly = True
        Me.AsiakkaatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AsiakkaatDataGridView.MultiSelect = False
        Me.AsiakkaatDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.AsiakkaatDataGridView.Size = New System.Drawing.Size(560, 300)
        Me.AsiakkaatDataGridView.Name = "AsiakkaatDataGridView"
        Me.AsiakkaatDataGridView.TabIndex = 0
        '
        'btnValitse
        '
        Me.btnValitse.Location = New System.Drawing.Point(382, 322)
        Me.btnValitse.Size = New System.Drawing.Size(90, 23)
        Me.btnValitse.Text = "Valitse"
        Me.btnValitse.UseVisualStyleBackColor = True
        Me.btnValitse.Name = "btnValitse"
        Me.btnValitse.TabIndex = 1
        '
        'btnPeruuta
        '
        Me.btnPeruuta.Location = New System.Drawing.Point(482, 322)
        Me.btnPeruuta.Size = New System.Drawing.Size(90, 23)
        Me.btnPeruuta.Text = "Peruuta"
        Me.btnPeruuta.UseVisualStyleBackColor = True
        Me.btnPeruuta.Name = "btnPeruuta"
        Me.btnPeruuta.TabIndex = 2
        '
        'frmValitseAsiakas
        '
        Me.AcceptButton = Me.btnValitse
        Me.CancelButton = Me.btnPeruuta
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 357)
        Me.Controls.Add(Me.btnPeruuta)
        Me.Controls.Add(Me.btnValitse)
        Me.Controls.Add(Me.AsiakkaatDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmValitseAsiakas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Valitse asiakas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AsiakkaatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnValitse As System.Windows.Forms.Button
    Friend WithEvents btnPeruuta As System.Windows.Forms.Button
End Class
