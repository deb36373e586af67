<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.tblTyöerittelyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New YleisLastu.DataSet1()
        Me.tblAsiakkaatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblLaskutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblYritysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tblTyöerittelyTableAdapter = New YleisLastu.DataSet1TableAdapters.tblTyöerittelyTableAdapter()
        Me.tblAsiakkaatTableAdapter = New YleisLastu.DataSet1TableAdapters.tblAsiakkaatTableAdapter()
        Me.tblLaskutTableAdapter = New YleisLastu.DataSet1TableAdapters.tblLaskutTableAdapter()
        Me.tblYritysTableAdapter = New YleisLastu.DataSet1TableAdapters.tblYritysTableAdapter()
        CType(Me.tblTyöerittelyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblAsiakkaatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLaskutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblYritysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblTyöerittelyBindingSource
        '
        Me.tblTyöerittelyBindingSource.DataMember = "tblTyöerittely"
        Me.tblTyöerittelyBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblAsiakkaatBindingSource
        '
        Me.tblAsiakkaatBindingSource.DataMember = "tblAsiakkaat"
        Me.tblAsiakkaatBindingSource.DataSource = Me.DataSet1
        '
        'tblLaskutBindingSource
        '
        Me.tblLaskutBindingSource.DataMember = "tblLaskut"
        Me.tblLaskutBindingSource.DataSource = Me.DataSet1
        '
        'tblYritysBindingSource
        '
        Me.tblYritysBindingSource.DataMember = "tblYritys"
        Me.tblYritysBindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1_tblTyöerittely"
        ReportDataSource1.Value = Me.tblTyöerittelyBindingSource
        ReportDataSource2.Name = "DataSet1_tblAsiakkaat"
        ReportDataSource2.Value = Me.tblAsiakkaatBindingSource
        ReportDataSource3.Name = "DataSet1_tblLaskut"
        ReportDataSource3.Value = Me.tblLaskutBindingSource
        ReportDataSource4.Name = "DataSet1_tblYritys"
        ReportDataSource4.Value = Me.tblYritysBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "YleisLastu.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(738, 454)
        Me.ReportViewer1.TabIndex = 0
        '
        'tblTyöerittelyTableAdapter
        '
        Me.tblTyöerittelyTableAdapter.ClearBeforeFill = True
        '
        'tblAsiakkaatTableAdapter
        '
        Me.tblAsiakkaatTableAdapter.ClearBeforeFill = True
        '
        'tblLaskutTableAdapter
        '
        Me.tblLaskutTableAdapter.ClearBeforeFill = True
        '
        'tblYritysTableAdapter
        '
        Me.tblYritysTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 454)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form1"
        Me.Text = "Laskun esikatselu"
        CType(Me.tblTyöerittelyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblAsiakkaatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLaskutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblYritysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblTyöerittelyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As YleisLastu.DataSet1
    Friend WithEvents tblAsiakkaatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblTyöerittelyTableAdapter As YleisLastu.DataSet1TableAdapters.tblTyöerittelyTableAdapter
    Friend WithEvents tblAsiakkaatTableAdapter As YleisLastu.DataSet1TableAdapters.tblAsiakkaatTableAdapter
    Friend WithEvents tblLaskutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblLaskutTableAdapter As YleisLastu.DataSet1TableAdapters.tblLaskutTableAdapter
    Friend WithEvents tblYritysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblYritysTableAdapter As YleisLastu.DataSet1TableAdapters.tblYritysTableAdapter
End Class
