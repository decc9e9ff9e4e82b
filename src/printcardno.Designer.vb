<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printcardno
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
        Me.full_data_entryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.caragavotersdbDataSet = New DorbeDex.caragavotersdbDataSet()
        Me.bccdetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pccdetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hlldetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.bccBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pcoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lansaniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bccTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.bccTableAdapter()
        Me.pcoTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.pcoTableAdapter()
        Me.lansaniaTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.lansaniaTableAdapter()
        Me.full_data_entryTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.full_data_entryTableAdapter()
        Me.bccdetailsTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.bccdetailsTableAdapter()
        Me.pccdetailsTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.pccdetailsTableAdapter()
        Me.hlldetailsTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.hlldetailsTableAdapter()
        CType(Me.full_data_entryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caragavotersdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bccdetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pccdetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hlldetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bccBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lansaniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'full_data_entryBindingSource
        '
        Me.full_data_entryBindingSource.DataMember = "full_data_entry"
        Me.full_data_entryBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'caragavotersdbDataSet
        '
        Me.caragavotersdbDataSet.DataSetName = "caragavotersdbDataSet"
        Me.caragavotersdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bccdetailsBindingSource
        '
        Me.bccdetailsBindingSource.DataMember = "bccdetails"
        Me.bccdetailsBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'pccdetailsBindingSource
        '
        Me.pccdetailsBindingSource.DataMember = "pccdetails"
        Me.pccdetailsBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'hlldetailsBindingSource
        '
        Me.hlldetailsBindingSource.DataMember = "hlldetails"
        Me.hlldetailsBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AutoSize = True
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "byrec"
        ReportDataSource1.Value = Me.full_data_entryBindingSource
        ReportDataSource2.Name = "bcc"
        ReportDataSource2.Value = Me.bccdetailsBindingSource
        ReportDataSource3.Name = "pcc"
        ReportDataSource3.Value = Me.pccdetailsBindingSource
        ReportDataSource4.Name = "LANSANIA"
        ReportDataSource4.Value = Me.hlldetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DorbeDex.printcardno.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(1096, 738)
        Me.ReportViewer1.TabIndex = 7
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownHeight = 80
        Me.ComboBox2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.Items.AddRange(New Object() {"ALL", "RECRUITES", "LANSANIA", "PCC", "BCC", "BARANGAY", "PUROK"})
        Me.ComboBox2.Location = New System.Drawing.Point(595, 32)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(128, 25)
        Me.ComboBox2.TabIndex = 10
        Me.ComboBox2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.DropDownHeight = 80
        Me.ComboBox1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Location = New System.Drawing.Point(732, 32)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(307, 25)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(525, 38)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Filter by:"
        Me.Label1.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox3.DropDownHeight = 80
        Me.ComboBox3.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.IntegralHeight = False
        Me.ComboBox3.Location = New System.Drawing.Point(732, 64)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(307, 25)
        Me.ComboBox3.TabIndex = 11
        Me.ComboBox3.Visible = False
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
        'full_data_entryTableAdapter
        '
        Me.full_data_entryTableAdapter.ClearBeforeFill = True
        '
        'bccdetailsTableAdapter
        '
        Me.bccdetailsTableAdapter.ClearBeforeFill = True
        '
        'pccdetailsTableAdapter
        '
        Me.pccdetailsTableAdapter.ClearBeforeFill = True
        '
        'hlldetailsTableAdapter
        '
        Me.hlldetailsTableAdapter.ClearBeforeFill = True
        '
        'printcardno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1096, 738)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "printcardno"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recruites Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.full_data_entryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caragavotersdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bccdetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pccdetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hlldetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bccBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lansaniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents caragavotersdbDataSet As DorbeDex.caragavotersdbDataSet
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents bccBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pcoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lansaniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bccTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.bccTableAdapter
    Friend WithEvents pcoTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.pcoTableAdapter
    Friend WithEvents lansaniaTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.lansaniaTableAdapter
    Friend WithEvents full_data_entryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents full_data_entryTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.full_data_entryTableAdapter
    Friend WithEvents bccdetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pccdetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents hlldetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bccdetailsTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.bccdetailsTableAdapter
    Friend WithEvents pccdetailsTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.pccdetailsTableAdapter
    Friend WithEvents hlldetailsTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.hlldetailsTableAdapter
End Class
