<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRekisteröi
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TunnusTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAvain = New System.Windows.Forms.TextBox()
        Me.txtSalattu = New System.Windows.Forms.TextBox()
        Me.btnRekisteröi = New System.Windows.Forms.Button()
        Me.btnPeruuta = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Tunnus:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TunnusTextBox
        '
        Me.TunnusTextBox.Location = New System.Drawing.Point(110, 12)
        Me.TunnusTextBox.Size = New System.Drawing.Size(300, 20)
        Me.TunnusTextBox.Name = "TunnusTextBox"
        Me.TunnusTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Lisenssiavain:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtAvain
        '
        Me.txtAvain.Location = New System.Drawing.Point(110, 40)
        Me.txtAvain.Size = New System.Drawing.Size(300, 60)
        Me.txtAvain.Multiline = True
        Me.txtAvain.Name = "txtAvain"
        Me.txtAvain.TabIndex = 3
        '
        'txtSalattu
        '
        Me.txtSalattu.Location = New System.Drawing.Point(110, 106)
        Me.txtSalattu.Size = New System.Drawing.Size(300, 20)
        Me.txtSalattu.Visible = False
        Me.txtSalattu.Name = "txtSalattu"
        Me.txtSalattu.TabIndex = 4
        '
        'btnRekisteröi
        '
        Me.btnRekisteröi.Location = New System.Drawing.Point(220, 110)
        Me.btnRekisteröi.Size = New System.Drawing.Size(90, 23)
        Me.btnRekisteröi.Text = "Rekisteröi"
        Me.btnRekisteröi.UseVisualStyleBackColor = True
        Me.btnRekisteröi.Name = "btnRekisteröi"
        Me.btnRekisteröi.TabIndex = 5
        '
        'btnPeruuta
        '
        Me.btnPeruuta.Location = New System.Drawing.Point(320, 110)
        Me.btnPeruuta.Size = New System.Drawing.Size(90, 23)
        Me.btnPeruuta.Text = "Peruuta"
        Me.btnPeruuta.UseVisualStyleBackColor = True
        Me.btnPeruuta.Name = "btnPeruuta"
        Me.btnPeruuta.TabIndex = 6
        '
        'frmRekisteröi
        '
        Me.AcceptButton = Me.btnRekisteröi
        Me.CancelButton = Me.btnPeruuta
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 145)
        Me.Controls.Add(Me.btnPeruuta)
        Me.Controls.Add(Me.btnRekisteröi)
        Me.Controls.Add(Me.txtSalattu)
        Me.Controls.Add(Me.txtAvain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TunnusTextBox)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRekisteröi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rekisteröinti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TunnusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAvain As System.Windows.Forms.TextBox
    Friend WithEvents txtSalattu As System.Windows.Forms.TextBox
    Friend WithEvents btnRekisteröi As System.Windows.Forms.Button
    Friend WithEvents btnPeruuta As System.Windows.Forms.Button
End Class
