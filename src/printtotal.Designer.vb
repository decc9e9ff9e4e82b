<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printtotal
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.DataTable3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.caragavotersdbDataSet = New DorbeDex.caragavotersdbDataSet
        Me.bccBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pcoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lansaniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.full_data_entryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.full_dataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.full_data_entryTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.full_data_entryTableAdapter
        Me.DataTable1TableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.DataTable1TableAdapter
        Me.bccTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.bccTableAdapter
        Me.pcoTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.pcoTableAdapter
        Me.lansaniaTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.lansaniaTableAdapter
        Me.full_dataTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.full_dataTableAdapter
        Me.DataTable3TableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.DataTable3TableAdapter
        Me.DataTable4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable4TableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.DataTable4TableAdapter
        CType(Me.DataTable3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caragavotersdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bccBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lansaniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.full_data_entryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.full_dataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataTable3BindingSource
        '
        Me.DataTable3BindingSource.DataMember = "DataTable3"
        Me.DataTable3BindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'caragavotersdbDataSet
        '
        Me.caragavotersdbDataSet.DataSetName = "caragavotersdbDataSet"
        Me.caragavotersdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bccBindingSource
        '
        Me.bccBindingSource.DataMember = "bcc"
        Me.bccBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'pcoBindingSource
        '
        Me.pcoBindingSource.DataMember = "pco"
        Me.pcoBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'lansaniaBindingSource
        '
        Me.lansaniaBindingSource.DataMember = "lansania"
        Me.lansaniaBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'full_data_entryBindingSource
        '
        Me.full_data_entryBindingSource.DataMember = "full_data_entry"
        Me.full_data_entryBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'full_dataBindingSource
        '
        Me.full_dataBindingSource.DataMember = "full_data"
        Me.full_dataBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AutoSize = True
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSetbyhhlmember"
        ReportDataSource1.Value = Me.DataTable3BindingSource
        ReportDataSource2.Name = "DataSetbcc"
        ReportDataSource2.Value = Me.bccBindingSource
        ReportDataSource3.Name = "DataSetpcc"
        ReportDataSource3.Value = Me.pcoBindingSource
        ReportDataSource4.Name = "DataSethhl"
        ReportDataSource4.Value = Me.lansaniaBindingSource
        ReportDataSource5.Name = "DataSetmember"
        ReportDataSource5.Value = Me.full_data_entryBindingSource
        ReportDataSource6.Name = "DataSetmasterlist"
        ReportDataSource6.Value = Me.full_dataBindingSource
        ReportDataSource7.Name = "DataSetcountfrommasterlist"
        ReportDataSource7.Value = Me.DataTable4BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DorbeDex.printdatatotal.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(770, 489)
        Me.ReportViewer1.TabIndex = 2
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'full_data_entryTableAdapter
        '
        Me.full_data_entryTableAdapter.ClearBeforeFill = True
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'bccTableAdapter
        '
        Me.bccTableAdapter.ClearBeforeFill = True
        '
        'pcoTableAdapter
        '
        Me.pcoTableAdapter.ClearBeforeFill = True
        '
        'lansaniaTableAdapter
        '
        Me.lansaniaTableAdapter.ClearBeforeFill = True
        '
        'full_dataTableAdapter
        '
        Me.full_dataTableAdapter.ClearBeforeFill = True
        '
        'DataTable3TableAdapter
        '
        Me.DataTable3TableAdapter.ClearBeforeFill = True
        '
        'DataTable4BindingSource
        '
        Me.DataTable4BindingSource.DataMember = "DataTable4"
        Me.DataTable4BindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'DataTable4TableAdapter
        '
        Me.DataTable4TableAdapter.ClearBeforeFill = True
        '
        'printtotal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 489)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "printtotal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "printtotal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataTable3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caragavotersdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bccBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lansaniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.full_data_entryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.full_dataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents full_data_entryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents caragavotersdbDataSet As DorbeDex.caragavotersdbDataSet
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents full_data_entryTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.full_data_entryTableAdapter
    Friend WithEvents DataTable1TableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents bccBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bccTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.bccTableAdapter
    Friend WithEvents pcoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lansaniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pcoTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.pcoTableAdapter
    Friend WithEvents lansaniaTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.lansaniaTableAdapter
    Friend WithEvents full_dataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents full_dataTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.full_dataTableAdapter
    Friend WithEvents DataTable3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable3TableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.DataTable3TableAdapter
    Friend WithEvents DataTable4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable4TableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.DataTable4TableAdapter
End Class
