<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TulostaAsiakasraportti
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboAsiakas = New System.Windows.Forms.ComboBox()
        Me.btnNäytä = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet1 = New YleisLastu.DataSet1()
        Me.qryAsiakkaanTyötBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.qryAsiakkaanTyötTableAdapter = New YleisLastu.DataSet1TableAdapters.qryAsiakkaanTyötTableAdapter()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qryAsiakkaanTyötBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Asiakas:"
        '
        'cboAsiakas
        '
        Me.cboAsiakas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAsiakas.Location = New System.Drawing.Point(70, 12)
        Me.cboAsiakas.Name = "cboAsiakas"
        Me.cboAsiakas.Size = New System.Drawing.Size(300, 21)
        Me.cboAsiakas.TabIndex = 0
        '
        'btnNäytä
        '
        Me.btnNäytä.Location = New System.Drawing.Point(380, 10)
        Me.btnNäytä.Name = "btnNäytä"
        Me.btnNäytä.Size = New System.Drawing.Size(90, 23)
        Me.btnNäytä.TabIndex = 1
        Me.btnNäytä.Text = "Näytä"
        Me.btnNäytä.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet1_qryAsiakkaanTyöt"
        ReportDataSource1.Value = Me.qryAsiakkaanTyötBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "YleisLastu.Asiakasraportti.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 45)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(738, 409)
        Me.ReportViewer1.TabIndex = 2
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qryAsiakkaanTyötBindingSource
        '
        Me.qryAsiakkaanTyötBindingSource.DataMember = "qryAsiakkaanTyöt"
        Me.qryAsiakkaanTyötBindingSource.DataSource = Me.DataSet1
        '
        'qryAsiakkaanTyötTableAdapter
        '
        Me.qryAsiakkaanTyötTableAdapter.ClearBeforeFill = True
        '
        'TulostaAsiakasraportti
        '
        Me.AcceptButton = Me.btnNäytä
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 454)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnNäytä)
        Me.Controls.Add(Me.cboAsiakas)
        Me.Controls.Add(Me.Label1)
        Me.Name = "TulostaAsiakasraportti"
        Me.Text = "Asiakasraportti"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qryAsiakkaanTyötBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboAsiakas As System.Windows.Forms.ComboBox
    Friend WithEvents btnNäytä As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataSet1 As YleisLastu.DataSet1
    Friend WithEvents qryAsiakkaanTyötBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents qryAsiakkaanTyötTableAdapter As YleisLastu.DataSet1TableAdapters.qryAsiakkaanTyötTableAdapter
End Class
