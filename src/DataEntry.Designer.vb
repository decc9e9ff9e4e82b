<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataEntry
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.names = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.barangay = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.hhl = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.purok = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.votemj = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cardno = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Name"
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.AutoSize = True
        '
        'names
        '
        Me.names.Name = "names"
        Me.names.DisplayMember = "name"
        Me.names.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.names.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.names.Location = New System.Drawing.Point(90, 12)
        Me.names.Size = New System.Drawing.Size(300, 21)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Brgy"
        Me.Label4.Location = New System.Drawing.Point(410, 15)
        Me.Label4.AutoSize = True
        '
        'barangay
        '
        Me.barangay.Name = "barangay"
        Me.barangay.DisplayMember = "barangay"
        Me.barangay.Location = New System.Drawing.Point(480, 12)
        Me.barangay.Size = New System.Drawing.Size(250, 21)
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "LANSANIA"
        Me.Label7.Location = New System.Drawing.Point(12, 45)
        Me.Label7.AutoSize = True
        '
        'hhl
        '
        Me.hhl.Name = "hhl"
        Me.hhl.DisplayMember = "names"
        Me.hhl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hhl.Location = New System.Drawing.Point(90, 42)
        Me.hhl.Size = New System.Drawing.Size(300, 21)
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Purok"
        Me.Label3.Location = New System.Drawing.Point(410, 45)
        Me.Label3.AutoSize = True
        '
        'purok
        '
        Me.purok.Name = "purok"
        Me.purok.DisplayMember = "purok"
        Me.purok.Location = New System.Drawing.Point(480, 42)
        Me.purok.Size = New System.Drawing.Size(250, 21)
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Status"
        Me.Label9.Location = New System.Drawing.Point(12, 75)
        Me.Label9.AutoSize = True
        '
        'votemj
        '
        Me.votemj.Name = "votemj"
        Me.votemj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.votemj.Location = New System.Drawing.Point(90, 72)
        Me.votemj.Size = New System.Drawing.Size(300, 21)
        Me.votemj.Items.AddRange(New Object() {"SOLID", "50/50", "FORMER RSO"})
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Card No."
        Me.Label12.Location = New System.Drawing.Point(410, 75)
        Me.Label12.AutoSize = True
        '
        'cardno
        '
        Me.cardno.Name = "cardno"
        Me.cardno.Location = New System.Drawing.Point(480, 72)
        Me.cardno.Size = New System.Drawing.Size(250, 21)
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Save"
        Me.Button1.Location = New System.Drawing.Point(12, 105)
        Me.Button1.Size = New System.Drawing.Size(119, 38)
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "PRINT"
        Me.Button7.Location = New System.Drawing.Point(140, 105)
        Me.Button7.Size = New System.Drawing.Size(119, 38)
        '
        'DataGridView1
        '
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(12, 155)
        Me.DataGridView1.Size = New System.Drawing.Size(718, 380)
        '
        'DataEntry
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.names, Me.Label4, Me.barangay, Me.Label7, Me.hhl, Me.Label3, Me.purok, Me.Label9, Me.votemj, Me.Label12, Me.cardno, Me.Button1, Me.Button7, Me.DataGridView1})
        Me.ClientSize = New System.Drawing.Size(744, 550)
        Me.Name = "DataEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MEMBER DATA ENTRY"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents names As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents barangay As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents hhl As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents purok As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents votemj As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cardno As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
