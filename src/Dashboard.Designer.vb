<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dashboard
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
        Me.Button1 = New System.Windows.Forms.Button() With {.Name = "Button1", .Text = "Member Entry", .Location = New System.Drawing.Point(12, 80), .Size = New System.Drawing.Size(180, 38)}
        Me.Button2 = New System.Windows.Forms.Button() With {.Name = "Button2", .Text = "LANSANIA", .Location = New System.Drawing.Point(202, 80), .Size = New System.Drawing.Size(180, 38)}
        Me.Button3 = New System.Windows.Forms.Button() With {.Name = "Button3", .Text = "PCC", .Location = New System.Drawing.Point(392, 80), .Size = New System.Drawing.Size(180, 38)}
        Me.Button4 = New System.Windows.Forms.Button() With {.Name = "Button4", .Text = "Print Total", .Location = New System.Drawing.Point(12, 125), .Size = New System.Drawing.Size(180, 38)}
        Me.Button5 = New System.Windows.Forms.Button() With {.Name = "Button5", .Text = "Print Details", .Location = New System.Drawing.Point(202, 125), .Size = New System.Drawing.Size(180, 38)}
        Me.Button6 = New System.Windows.Forms.Button() With {.Name = "Button6", .Text = "Print per Precinct", .Location = New System.Drawing.Point(392, 125), .Size = New System.Drawing.Size(180, 38)}
        Me.Button7 = New System.Windows.Forms.Button() With {.Name = "Button7", .Text = "Delete By", .Location = New System.Drawing.Point(12, 170), .Size = New System.Drawing.Size(180, 38)}
        Me.Button8 = New System.Windows.Forms.Button() With {.Name = "Button8", .Text = "Update Master List", .Location = New System.Drawing.Point(202, 170), .Size = New System.Drawing.Size(180, 38)}
        Me.Button9 = New System.Windows.Forms.Button() With {.Name = "Button9", .Text = "Data by Barangay", .Location = New System.Drawing.Point(392, 170), .Size = New System.Drawing.Size(180, 38)}
        Me.Button10 = New System.Windows.Forms.Button() With {.Name = "Button10", .Text = "Barangay / Purok", .Location = New System.Drawing.Point(12, 215), .Size = New System.Drawing.Size(180, 38)}
        Me.Button11 = New System.Windows.Forms.Button() With {.Name = "Button11", .Text = "Print Status", .Location = New System.Drawing.Point(202, 215), .Size = New System.Drawing.Size(180, 38)}
        Me.Button12 = New System.Windows.Forms.Button() With {.Name = "Button12", .Text = "Data by Purok", .Location = New System.Drawing.Point(392, 215), .Size = New System.Drawing.Size(180, 38)}
        Me.Button13 = New System.Windows.Forms.Button() With {.Name = "Button13", .Text = "Print Card No.", .Location = New System.Drawing.Point(12, 260), .Size = New System.Drawing.Size(180, 38)}
        Me.Button14 = New System.Windows.Forms.Button() With {.Name = "Button14", .Text = "Master Lists", .Location = New System.Drawing.Point(202, 260), .Size = New System.Drawing.Size(180, 38)}
        Me.Button15 = New System.Windows.Forms.Button() With {.Name = "Button15", .Text = "Leaders without Members", .Location = New System.Drawing.Point(392, 260), .Size = New System.Drawing.Size(180, 38)}
        Me.Button16 = New System.Windows.Forms.Button() With {.Name = "Button16", .Text = "Not Recruits", .Location = New System.Drawing.Point(12, 305), .Size = New System.Drawing.Size(180, 38)}
        Me.Button17 = New System.Windows.Forms.Button() With {.Name = "Button17", .Text = "Not Recruited", .Location = New System.Drawing.Point(202, 305), .Size = New System.Drawing.Size(180, 38)}
        Me.Button18 = New System.Windows.Forms.Button() With {.Name = "Button18", .Text = "Duplicated Master List", .Location = New System.Drawing.Point(392, 305), .Size = New System.Drawing.Size(180, 38)}
        Me.Button19 = New System.Windows.Forms.Button() With {.Name = "Button19", .Text = "Total by Barangay", .Location = New System.Drawing.Point(12, 350), .Size = New System.Drawing.Size(180, 38)}
        Me.Button20 = New System.Windows.Forms.Button() With {.Name = "Button20", .Text = "Master per Precinct", .Location = New System.Drawing.Point(202, 350), .Size = New System.Drawing.Size(180, 38)}
        Me.Button21 = New System.Windows.Forms.Button() With {.Name = "Button21", .Text = "Master per Precinct / Purok", .Location = New System.Drawing.Point(392, 350), .Size = New System.Drawing.Size(180, 38)}
        Me.Button22 = New System.Windows.Forms.Button() With {.Name = "Button22", .Text = "Purok Summary", .Location = New System.Drawing.Point(12, 395), .Size = New System.Drawing.Size(180, 38)}
        Me.Button23 = New System.Windows.Forms.Button() With {.Name = "Button23", .Text = "Card List", .Location = New System.Drawing.Point(202, 395), .Size = New System.Drawing.Size(180, 38)}
        Me.Label6 = New System.Windows.Forms.Label() With {.Name = "Label6", .Text = "Master List", .Location = New System.Drawing.Point(12, 12), .AutoSize = True}
        Me.Label7 = New System.Windows.Forms.Label() With {.Name = "Label7", .Text = "Members", .Location = New System.Drawing.Point(127, 12), .AutoSize = True}
        Me.Label8 = New System.Windows.Forms.Label() With {.Name = "Label8", .Text = "LANSANIA", .Location = New System.Drawing.Point(242, 12), .AutoSize = True}
        Me.Label9 = New System.Windows.Forms.Label() With {.Name = "Label9", .Text = "PCC", .Location = New System.Drawing.Point(357, 12), .AutoSize = True}
        Me.Label10 = New System.Windows.Forms.Label() With {.Name = "Label10", .Text = "BCC", .Location = New System.Drawing.Point(472, 12), .AutoSize = True}
        Me.Label1 = New System.Windows.Forms.Label() With {.Name = "Label1", .Text = "0", .Location = New System.Drawing.Point(12, 35), .AutoSize = True, .Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)}
        Me.Label2 = New System.Windows.Forms.Label() With {.Name = "Label2", .Text = "0", .Location = New System.Drawing.Point(127, 35), .AutoSize = True, .Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)}
        Me.Label3 = New System.Windows.Forms.Label() With {.Name = "Label3", .Text = "0", .Location = New System.Drawing.Point(242, 35), .AutoSize = True, .Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)}
        Me.Label4 = New System.Windows.Forms.Label() With {.Name = "Label4", .Text = "0", .Location = New System.Drawing.Point(357, 35), .AutoSize = True, .Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)}
        Me.Label5 = New System.Windows.Forms.Label() With {.Name = "Label5", .Text = "0", .Location = New System.Drawing.Point(472, 35), .AutoSize = True, .Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)}
        Me.Label17 = New System.Windows.Forms.Label() With {.Name = "Label17", .Location = New System.Drawing.Point(12, 450), .AutoSize = True}
        Me.TextBox1 = New System.Windows.Forms.TextBox() With {.Name = "TextBox1", .Location = New System.Drawing.Point(392, 447), .Size = New System.Drawing.Size(180, 20)}
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Button2, Me.Button3, Me.Button4, Me.Button5, Me.Button6, Me.Button7, Me.Button8, Me.Button9, Me.Button10, Me.Button11, Me.Button12, Me.Button13, Me.Button14, Me.Button15, Me.Button16, Me.Button17, Me.Button18, Me.Button19, Me.Button20, Me.Button21, Me.Button22, Me.Button23, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label17, Me.TextBox1})
        Me.ClientSize = New System.Drawing.Size(584, 480)
        Me.Name = "Dashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
