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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Member Entry"
        Me.Button1.Location = New System.Drawing.Point(12, 80)
        Me.Button1.Size = New System.Drawing.Size(180, 38)
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "LANSANIA"
        Me.Button2.Location = New System.Drawing.Point(202, 80)
        Me.Button2.Size = New System.Drawing.Size(180, 38)
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "PCC"
        Me.Button3.Location = New System.Drawing.Point(392, 80)
        Me.Button3.Size = New System.Drawing.Size(180, 38)
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Print Total"
        Me.Button4.Location = New System.Drawing.Point(12, 125)
        Me.Button4.Size = New System.Drawing.Size(180, 38)
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Print Details"
        Me.Button5.Location = New System.Drawing.Point(202, 125)
        Me.Button5.Size = New System.Drawing.Size(180, 38)
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Print per Precinct"
        Me.Button6.Location = New System.Drawing.Point(392, 125)
        Me.Button6.Size = New System.Drawing.Size(180, 38)
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Delete By"
        Me.Button7.Location = New System.Drawing.Point(12, 170)
        Me.Button7.Size = New System.Drawing.Size(180, 38)
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Update Master List"
        Me.Button8.Location = New System.Drawing.Point(202, 170)
        Me.Button8.Size = New System.Drawing.Size(180, 38)
        '
        'Button9
        '
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Data by Barangay"
        Me.Button9.Location = New System.Drawing.Point(392, 170)
        Me.Button9.Size = New System.Drawing.Size(180, 38)
        '
        'Button10
        '
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Barangay / Purok"
        Me.Button10.Location = New System.Drawing.Point(12, 215)
        Me.Button10.Size = New System.Drawing.Size(180, 38)
        '
        'Button11
        '
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Print Status"
        Me.Button11.Location = New System.Drawing.Point(202, 215)
        Me.Button11.Size = New System.Drawing.Size(180, 38)
        '
        'Button12
        '
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Data by Purok"
        Me.Button12.Location = New System.Drawing.Point(392, 215)
        Me.Button12.Size = New System.Drawing.Size(180, 38)
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Print Card No."
        Me.Button13.Location = New System.Drawing.Point(12, 260)
        Me.Button13.Size = New System.Drawing.Size(180, 38)
        '
        'Button14
        '
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "Master Lists"
        Me.Button14.Location = New System.Drawing.Point(202, 260)
        Me.Button14.Size = New System.Drawing.Size(180, 38)
        '
        'Button15
        '
        Me.Button15.Name = "Button15"
        Me.Button15.Text = "Leaders without Members"
        Me.Button15.Location = New System.Drawing.Point(392, 260)
        Me.Button15.Size = New System.Drawing.Size(180, 38)
        '
        'Button16
        '
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Not Recruits"
        Me.Button16.Location = New System.Drawing.Point(12, 305)
        Me.Button16.Size = New System.Drawing.Size(180, 38)
        '
        'Button17
        '
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "Not Recruited"
        Me.Button17.Location = New System.Drawing.Point(202, 305)
        Me.Button17.Size = New System.Drawing.Size(180, 38)
        '
        'Button18
        '
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "Duplicated Master List"
        Me.Button18.Location = New System.Drawing.Point(392, 305)
        Me.Button18.Size = New System.Drawing.Size(180, 38)
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Text = "Total by Barangay"
        Me.Button19.Location = New System.Drawing.Point(12, 350)
        Me.Button19.Size = New System.Drawing.Size(180, 38)
        '
        'Button20
        '
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "Master per Precinct"
        Me.Button20.Location = New System.Drawing.Point(202, 350)
        Me.Button20.Size = New System.Drawing.Size(180, 38)
        '
        'Button21
        '
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "Master per Precinct / Purok"
        Me.Button21.Location = New System.Drawing.Point(392, 350)
        Me.Button21.Size = New System.Drawing.Size(180, 38)
        '
        'Button22
        '
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "Purok Summary"
        Me.Button22.Location = New System.Drawing.Point(12, 395)
        Me.Button22.Size = New System.Drawing.Size(180, 38)
        '
        'Button23
        '
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "Card List"
        Me.Button23.Location = New System.Drawing.Point(202, 395)
        Me.Button23.Size = New System.Drawing.Size(180, 38)
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Master List"
        Me.Label6.Location = New System.Drawing.Point(12, 12)
        Me.Label6.AutoSize = True
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Members"
        Me.Label7.Location = New System.Drawing.Point(127, 12)
        Me.Label7.AutoSize = True
        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "LANSANIA"
        Me.Label8.Location = New System.Drawing.Point(242, 12)
        Me.Label8.AutoSize = True
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "PCC"
        Me.Label9.Location = New System.Drawing.Point(357, 12)
        Me.Label9.AutoSize = True
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "BCC"
        Me.Label10.Location = New System.Drawing.Point(472, 12)
        Me.Label10.AutoSize = True
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "0"
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "0"
        Me.Label2.Location = New System.Drawing.Point(127, 35)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "0"
        Me.Label3.Location = New System.Drawing.Point(242, 35)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "0"
        Me.Label4.Location = New System.Drawing.Point(357, 35)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "0"
        Me.Label5.Location = New System.Drawing.Point(472, 35)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(12, 450)
        Me.Label17.AutoSize = True
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(392, 447)
        Me.TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'Dashboard
        '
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
