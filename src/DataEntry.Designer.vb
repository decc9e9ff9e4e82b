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
        Me.SuspendLayout()
        Me.Label2 = New System.Windows.Forms.Label() With {.Name = "Label2", .Text = "Name", .Location = New System.Drawing.Point(12, 15), .AutoSize = True}
        Me.names = New System.Windows.Forms.ComboBox() With {.Name = "names", .DisplayMember = "name", .AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend, .AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems, .Location = New System.Drawing.Point(90, 12), .Size = New System.Drawing.Size(300, 21)}
        Me.Label4 = New System.Windows.Forms.Label() With {.Name = "Label4", .Text = "Brgy", .Location = New System.Drawing.Point(410, 15), .AutoSize = True}
        Me.barangay = New System.Windows.Forms.ComboBox() With {.Name = "barangay", .DisplayMember = "barangay", .Location = New System.Drawing.Point(480, 12), .Size = New System.Drawing.Size(250, 21)}
        Me.Label7 = New System.Windows.Forms.Label() With {.Name = "Label7", .Text = "LANSANIA", .Location = New System.Drawing.Point(12, 45), .AutoSize = True}
        Me.hhl = New System.Windows.Forms.ComboBox() With {.Name = "hhl", .DisplayMember = "names", .DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList, .Location = New System.Drawing.Point(90, 42), .Size = New System.Drawing.Size(300, 21)}
        Me.Label3 = New System.Windows.Forms.Label() With {.Name = "Label3", .Text = "Purok", .Location = New System.Drawing.Point(410, 45), .AutoSize = True}
        Me.purok = New System.Windows.Forms.ComboBox() With {.Name = "purok", .DisplayMember = "purok", .Location = New System.Drawing.Point(480, 42), .Size = New System.Drawing.Size(250, 21)}
        Me.Label9 = New System.Windows.Forms.Label() With {.Name = "Label9", .Text = "Status", .Location = New System.Drawing.Point(12, 75), .AutoSize = True}
        Me.votemj = New System.Windows.Forms.ComboBox() With {.Name = "votemj", .DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList, .Location = New System.Drawing.Point(90, 72), .Size = New System.Drawing.Size(300, 21)}
        Me.votemj.Items.AddRange(New Object() {"SOLID", "50/50", "FORMER RSO"})
        Me.Label12 = New System.Windows.Forms.Label() With {.Name = "Label12", .Text = "Card No.", .Location = New System.Drawing.Point(410, 75), .AutoSize = True}
        Me.cardno = New System.Windows.Forms.ComboBox() With {.Name = "cardno", .Location = New System.Drawing.Point(480, 72), .Size = New System.Drawing.Size(250, 21)}
        Me.Button1 = New System.Windows.Forms.Button() With {.Name = "Button1", .Text = "Save", .Location = New System.Drawing.Point(12, 105), .Size = New System.Drawing.Size(119, 38)}
        Me.Button7 = New System.Windows.Forms.Button() With {.Name = "Button7", .Text = "PRINT", .Location = New System.Drawing.Point(140, 105), .Size = New System.Drawing.Size(119, 38)}
        Me.DataGridView1 = New System.Windows.Forms.DataGridView() With {.Name = "DataGridView1", .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .ReadOnly = True, .SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect, .Location = New System.Drawing.Point(12, 155), .Size = New System.Drawing.Size(718, 380)}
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
