<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printperpuroksum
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.full_dataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.caragavotersdbDataSet = New DorbeDex.caragavotersdbDataSet()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirthdayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecinctnumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarangayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MunicipalityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProvinceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PcoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FulldataentryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.full_data_entryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.full_dataTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.full_dataTableAdapter()
        Me.full_data_entryTableAdapter = New DorbeDex.caragavotersdbDataSetTableAdapters.full_data_entryTableAdapter()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirthdayDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenderDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecinctnumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarangayDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MunicipalityDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProvinceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LegendDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.full_dataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caragavotersdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FulldataentryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.full_data_entryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AutoSize = True
        ReportDataSource1.Name = "Masterlist"
        ReportDataSource1.Value = Me.full_dataBindingSource
        ReportDataSource2.Name = "dataentry"
        ReportDataSource2.Value = Me.full_data_entryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DorbeDex.printdataperPurokSum.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(822, 77)
        Me.ReportViewer1.TabIndex = 7
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownHeight = 80
        Me.ComboBox2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.Items.AddRange(New Object() {"ALL", "RECRUITES", "LANSANIA", "PCC", "BCC", "BARANGAY", "PUROK"})
        Me.ComboBox2.Location = New System.Drawing.Point(695, 28)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(97, 23)
        Me.ComboBox2.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.DropDownHeight = 80
        Me.ComboBox1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Location = New System.Drawing.Point(428, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(261, 23)
        Me.ComboBox1.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(724, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Precint"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(529, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Barangay"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.NumberDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.BirthdayDataGridViewTextBoxColumn, Me.GenderDataGridViewTextBoxColumn, Me.PrecinctnumberDataGridViewTextBoxColumn, Me.BarangayDataGridViewTextBoxColumn, Me.MunicipalityDataGridViewTextBoxColumn, Me.ProvinceDataGridViewTextBoxColumn, Me.StatusvDataGridViewTextBoxColumn, Me.PcoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.full_data_entryBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 83)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(342, 359)
        Me.DataGridView1.TabIndex = 11
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.NumberDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn1, Me.AddressDataGridViewTextBoxColumn1, Me.BirthdayDataGridViewTextBoxColumn1, Me.GenderDataGridViewTextBoxColumn1, Me.PrecinctnumberDataGridViewTextBoxColumn1, Me.BarangayDataGridViewTextBoxColumn1, Me.MunicipalityDataGridViewTextBoxColumn1, Me.ProvinceDataGridViewTextBoxColumn1, Me.LegendDataGridViewTextBoxColumn, Me.DDataGridViewTextBoxColumn, Me.Expr1})
        Me.DataGridView2.DataSource = Me.full_dataBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(365, 83)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(342, 359)
        Me.DataGridView2.TabIndex = 11
        '
        'full_dataBindingSource
        '
        Me.full_dataBindingSource.DataMember = "full_data"
        Me.full_dataBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'caragavotersdbDataSet
        '
        Me.caragavotersdbDataSet.DataSetName = "caragavotersdbDataSet"
        Me.caragavotersdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'BirthdayDataGridViewTextBoxColumn
        '
        Me.BirthdayDataGridViewTextBoxColumn.DataPropertyName = "birthday"
        Me.BirthdayDataGridViewTextBoxColumn.HeaderText = "birthday"
        Me.BirthdayDataGridViewTextBoxColumn.Name = "BirthdayDataGridViewTextBoxColumn"
        '
        'GenderDataGridViewTextBoxColumn
        '
        Me.GenderDataGridViewTextBoxColumn.DataPropertyName = "Gender"
        Me.GenderDataGridViewTextBoxColumn.HeaderText = "Gender"
        Me.GenderDataGridViewTextBoxColumn.Name = "GenderDataGridViewTextBoxColumn"
        '
        'PrecinctnumberDataGridViewTextBoxColumn
        '
        Me.PrecinctnumberDataGridViewTextBoxColumn.DataPropertyName = "precinct_number"
        Me.PrecinctnumberDataGridViewTextBoxColumn.HeaderText = "precinct_number"
        Me.PrecinctnumberDataGridViewTextBoxColumn.Name = "PrecinctnumberDataGridViewTextBoxColumn"
        '
        'BarangayDataGridViewTextBoxColumn
        '
        Me.BarangayDataGridViewTextBoxColumn.DataPropertyName = "barangay"
        Me.BarangayDataGridViewTextBoxColumn.HeaderText = "barangay"
        Me.BarangayDataGridViewTextBoxColumn.Name = "BarangayDataGridViewTextBoxColumn"
        '
        'MunicipalityDataGridViewTextBoxColumn
        '
        Me.MunicipalityDataGridViewTextBoxColumn.DataPropertyName = "municipality"
        Me.MunicipalityDataGridViewTextBoxColumn.HeaderText = "municipality"
        Me.MunicipalityDataGridViewTextBoxColumn.Name = "MunicipalityDataGridViewTextBoxColumn"
        '
        'ProvinceDataGridViewTextBoxColumn
        '
        Me.ProvinceDataGridViewTextBoxColumn.DataPropertyName = "province"
        Me.ProvinceDataGridViewTextBoxColumn.HeaderText = "province"
        Me.ProvinceDataGridViewTextBoxColumn.Name = "ProvinceDataGridViewTextBoxColumn"
        '
        'StatusvDataGridViewTextBoxColumn
        '
        Me.StatusvDataGridViewTextBoxColumn.DataPropertyName = "statusv"
        Me.StatusvDataGridViewTextBoxColumn.HeaderText = "statusv"
        Me.StatusvDataGridViewTextBoxColumn.Name = "StatusvDataGridViewTextBoxColumn"
        '
        'PcoDataGridViewTextBoxColumn
        '
        Me.PcoDataGridViewTextBoxColumn.DataPropertyName = "pco"
        Me.PcoDataGridViewTextBoxColumn.HeaderText = "pco"
        Me.PcoDataGridViewTextBoxColumn.Name = "PcoDataGridViewTextBoxColumn"
        '
        'FulldataentryBindingSource
        '
        Me.FulldataentryBindingSource.DataMember = "full_data_entry"
        Me.FulldataentryBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'full_data_entryBindingSource
        '
        Me.full_data_entryBindingSource.DataMember = "full_data_entry"
        Me.full_data_entryBindingSource.DataSource = Me.caragavotersdbDataSet
        '
        'full_dataTableAdapter
        '
        Me.full_dataTableAdapter.ClearBeforeFill = True
        '
        'full_data_entryTableAdapter
        '
        Me.full_data_entryTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        '
        'NumberDataGridViewTextBoxColumn1
        '
        Me.NumberDataGridViewTextBoxColumn1.DataPropertyName = "number"
        Me.NumberDataGridViewTextBoxColumn1.HeaderText = "number"
        Me.NumberDataGridViewTextBoxColumn1.Name = "NumberDataGridViewTextBoxColumn1"
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "name"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        '
        'AddressDataGridViewTextBoxColumn1
        '
        Me.AddressDataGridViewTextBoxColumn1.DataPropertyName = "address"
        Me.AddressDataGridViewTextBoxColumn1.HeaderText = "address"
        Me.AddressDataGridViewTextBoxColumn1.Name = "AddressDataGridViewTextBoxColumn1"
        '
        'BirthdayDataGridViewTextBoxColumn1
        '
        Me.BirthdayDataGridViewTextBoxColumn1.DataPropertyName = "birthday"
        Me.BirthdayDataGridViewTextBoxColumn1.HeaderText = "birthday"
        Me.BirthdayDataGridViewTextBoxColumn1.Name = "BirthdayDataGridViewTextBoxColumn1"
        '
        'GenderDataGridViewTextBoxColumn1
        '
        Me.GenderDataGridViewTextBoxColumn1.DataPropertyName = "Gender"
        Me.GenderDataGridViewTextBoxColumn1.HeaderText = "Gender"
        Me.GenderDataGridViewTextBoxColumn1.Name = "GenderDataGridViewTextBoxColumn1"
        '
        'PrecinctnumberDataGridViewTextBoxColumn1
        '
        Me.PrecinctnumberDataGridViewTextBoxColumn1.DataPropertyName = "precinct_number"
        Me.PrecinctnumberDataGridViewTextBoxColumn1.HeaderText = "precinct_number"
        Me.PrecinctnumberDataGridViewTextBoxColumn1.Name = "PrecinctnumberDataGridViewTextBoxColumn1"
        '
        'BarangayDataGridViewTextBoxColumn1
        '
        Me.BarangayDataGridViewTextBoxColumn1.DataPropertyName = "barangay"
        Me.BarangayDataGridViewTextBoxColumn1.HeaderText = "barangay"
        Me.BarangayDataGridViewTextBoxColumn1.Name = "BarangayDataGridViewTextBoxColumn1"
        '
        'MunicipalityDataGridViewTextBoxColumn1
        '
        Me.MunicipalityDataGridViewTextBoxColumn1.DataPropertyName = "municipality"
        Me.MunicipalityDataGridViewTextBoxColumn1.HeaderText = "municipality"
        Me.MunicipalityDataGridViewTextBoxColumn1.Name = "MunicipalityDataGridViewTextBoxColumn1"
        '
        'ProvinceDataGridViewTextBoxColumn1
        '
        Me.ProvinceDataGridViewTextBoxColumn1.DataPropertyName = "province"
        Me.ProvinceDataGridViewTextBoxColumn1.HeaderText = "province"
        Me.ProvinceDataGridViewTextBoxColumn1.Name = "ProvinceDataGridViewTextBoxColumn1"
        '
        'LegendDataGridViewTextBoxColumn
        '
        Me.LegendDataGridViewTextBoxColumn.DataPropertyName = "legend"
        Me.LegendDataGridViewTextBoxColumn.HeaderText = "legend"
        Me.LegendDataGridViewTextBoxColumn.Name = "LegendDataGridViewTextBoxColumn"
        '
        'DDataGridViewTextBoxColumn
        '
        Me.DDataGridViewTextBoxColumn.DataPropertyName = "d_"
        Me.DDataGridViewTextBoxColumn.HeaderText = "d_"
        Me.DDataGridViewTextBoxColumn.Name = "DDataGridViewTextBoxColumn"
        '
        'Expr1
        '
        Me.Expr1.HeaderText = "Expr1"
        Me.Expr1.Name = "Expr1"
        '
        'printperpuroksum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 600)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "printperpuroksum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recruites Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.full_dataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caragavotersdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FulldataentryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.full_data_entryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents full_dataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents caragavotersdbDataSet As DorbeDex.caragavotersdbDataSet
    Friend WithEvents full_dataTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.full_dataTableAdapter
    Friend WithEvents full_data_entryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents full_data_entryTableAdapter As DorbeDex.caragavotersdbDataSetTableAdapters.full_data_entryTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirthdayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GenderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecinctnumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarangayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MunicipalityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProvinceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PcoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FulldataentryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirthdayDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GenderDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrecinctnumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarangayDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MunicipalityDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProvinceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LegendDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
