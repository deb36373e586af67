<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMyyntiraportti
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
        Me.cboKuukausi = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtVuosi = New System.Windows.Forms.TextBox()
        Me.btnNäytä = New System.Windows.Forms.Button()
        Me.btnSulje = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.cboKuukausi.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Kuukausi:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'cboKuukausi
        '
        Me.cboKuukausi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKuukausi.Location = New System.Drawing.Point(90, 12)
        Me.cboKuukausi.Size = New System.Drawing.Size(60, 21)
        Me.cboKuukausi.Name = "cboKuukausi"
        Me.cboKuukausi.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Vuosi:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtVuosi
        '
        Me.txtVuosi.Location = New System.Drawing.Point(90, 40)
        Me.txtVuosi.Size = New System.Drawing.Size(60, 20)
        Me.txtVuosi.Name = "txtVuosi"
        Me.txtVuosi.TabIndex = 3
        '
        'btnNäytä
        '
        Me.btnNäytä.Location = New System.Drawing.Point(12, 72)
        Me.btnNäytä.Size = New System.Drawing.Size(90, 23)
        Me.btnNäytä.Text = "Näytä"
        Me.btnNäytä.UseVisualStyleBackColor = True
        Me.btnNäytä.Name = "btnNäytä"
        Me.btnNäytä.TabIndex = 4
        '
        'btnSulje
        '
        Me.btnSulje.Location = New System.Drawing.Point(110, 72)
        Me.btnSulje.Size = New System.Drawing.Size(90, 23)
        Me.btnSulje.Text = "Sulje"
        Me.btnSulje.UseVisualStyleBackColor = True
        Me.btnSulje.Name = "btnSulje"
        Me.btnSulje.TabIndex = 5
        '
        'frmMyyntiraportti
        '
        Me.AcceptButton = Me.btnNäytä
        Me.CancelButton = Me.btnSulje
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(214, 107)
        Me.Controls.Add(Me.btnSulje)
        Me.Controls.Add(Me.btnNäytä)
        Me.Controls.Add(Me.txtVuosi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboKuukausi)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMyyntiraportti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kuukausimyynti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboKuukausi As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtVuosi As System.Windows.Forms.TextBox
    Friend WithEvents btnNäytä As System.Windows.Forms.Button
    Friend WithEvents btnSulje As System.Windows.Forms.Button
End Class
