<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsentajat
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
        Me.lstAsentajat = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTunnus = New System.Windows.Forms.TextBox()
        Me.btnLisää = New System.Windows.Forms.Button()
        Me.btnPoista = New System.Windows.Forms.Button()
        Me.btnSulje = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstAsentajat
        '
        Me.lstAsentajat.Location = New System.Drawing.Point(12, 12)
        Me.lstAsentajat.Size = New System.Drawing.Size(200, 199)
        Me.lstAsentajat.Name = "lstAsentajat"
        Me.lstAsentajat.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 225)
        Me.Label1.Text = "Tunnus:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'txtTunnus
        '
        Me.txtTunnus.Location = New System.Drawing.Point(80, 222)
        Me.txtTunnus.Size = New System.Drawing.Size(132, 20)
        Me.txtTunnus.Name = "txtTunnus"
        Me.txtTunnus.TabIndex = 2
        '
        'btnLisää
        '
        Me.btnLisää.Location = New System.Drawing.Point(222, 220)
        Me.btnLisää.Size = New System.Drawing.Size(90, 23)
        Me.btnLisää.Text = "Lisää"
        Me.btnLisää.UseVisualStyleBackColor = True
        Me.btnLisää.Name = "btnLisää"
        Me.btnLisää.TabIndex = 3
        '
        'btnPoista
        '
        Me.btnPoista.Location = New System.Drawing.Point(222, 12)
        Me.btnPoista.Size = New System.Drawing.Size(90, 23)
        Me.btnPoista.Text = "Poista"
        Me.btnPoista.UseVisualStyleBackColor = True
        Me.btnPoista.Name = "btnPoista"
        Me.btnPoista.TabIndex = 4
        '
        'btnSulje
        '
        Me.btnSulje.Location = New System.Drawing.Point(222, 252)
        Me.btnSulje.Size = New System.Drawing.Size(90, 23)
        Me.btnSulje.Text = "Sulje"
        Me.btnSulje.UseVisualStyleBackColor = True
        Me.btnSulje.Name = "btnSulje"
        Me.btnSulje.TabIndex = 5
        '
        'frmAsentajat
        '
        Me.AcceptButton = Me.btnLisää
        Me.CancelButton = Me.btnSulje
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 287)
        Me.Controls.Add(Me.btnSulje)
        Me.Controls.Add(Me.btnPoista)
        Me.Controls.Add(Me.btnLisää)
        Me.Controls.Add(Me.txtTunnus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstAsentajat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAsentajat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Työntekijät"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstAsentajat As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTunnus As System.Windows.Forms.TextBox
    Friend WithEvents btnLisää As System.Windows.Forms.Button
    Friend WithEvents btnPoista As System.Windows.Forms.Button
    Friend WithEvents btnSulje As System.Windows.Forms.Button
End Class
