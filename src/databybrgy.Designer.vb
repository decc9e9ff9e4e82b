<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class databybrgy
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "BARANGAY"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(130, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "ENTERED"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(230, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "FULL"
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(330, 9)
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "REMAINING"
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(430, 9)
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "%"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ALVAR"
        Me.Label4.Location = New System.Drawing.Point(130, 32)
        Me.Label4.Name = "Label4"
        Me.Label5.Location = New System.Drawing.Point(230, 32)
        Me.Label5.Name = "Label5"
        Me.Label6.Location = New System.Drawing.Point(330, 32)
        Me.Label6.Name = "Label6"
        Me.Label68.Location = New System.Drawing.Point(430, 32)
        Me.Label68.Name = "Label68"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "CANINGAG"
        Me.Label9.Location = New System.Drawing.Point(130, 55)
        Me.Label9.Name = "Label9"
        Me.Label10.Location = New System.Drawing.Point(230, 55)
        Me.Label10.Name = "Label10"
        Me.Label11.Location = New System.Drawing.Point(330, 55)
        Me.Label11.Name = "Label11"
        Me.Label69.Location = New System.Drawing.Point(430, 55)
        Me.Label69.Name = "Label69"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "D.L. BALANTE"
        Me.Label13.Location = New System.Drawing.Point(130, 78)
        Me.Label13.Name = "Label13"
        Me.Label14.Location = New System.Drawing.Point(230, 78)
        Me.Label14.Name = "Label14"
        Me.Label15.Location = New System.Drawing.Point(330, 78)
        Me.Label15.Name = "Label15"
        Me.Label70.Location = New System.Drawing.Point(430, 78)
        Me.Label70.Name = "Label70"
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 101)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "LAMIAWAN"
        Me.Label17.Location = New System.Drawing.Point(130, 101)
        Me.Label17.Name = "Label17"
        Me.Label18.Location = New System.Drawing.Point(230, 101)
        Me.Label18.Name = "Label18"
        Me.Label19.Location = New System.Drawing.Point(330, 101)
        Me.Label19.Name = "Label19"
        Me.Label71.Location = New System.Drawing.Point(430, 101)
        Me.Label71.Name = "Label71"
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "MANORIGAO"
        Me.Label21.Location = New System.Drawing.Point(130, 124)
        Me.Label21.Name = "Label21"
        Me.Label22.Location = New System.Drawing.Point(230, 124)
        Me.Label22.Name = "Label22"
        Me.Label23.Location = New System.Drawing.Point(330, 124)
        Me.Label23.Name = "Label23"
        Me.Label72.Location = New System.Drawing.Point(430, 124)
        Me.Label72.Name = "Label72"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 147)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "MERCEDES"
        Me.Label25.Location = New System.Drawing.Point(130, 147)
        Me.Label25.Name = "Label25"
        Me.Label26.Location = New System.Drawing.Point(230, 147)
        Me.Label26.Name = "Label26"
        Me.Label27.Location = New System.Drawing.Point(330, 147)
        Me.Label27.Name = "Label27"
        Me.Label73.Location = New System.Drawing.Point(430, 147)
        Me.Label73.Name = "Label73"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 170)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "PALMA GIL"
        Me.Label29.Location = New System.Drawing.Point(130, 170)
        Me.Label29.Name = "Label29"
        Me.Label30.Location = New System.Drawing.Point(230, 170)
        Me.Label30.Name = "Label30"
        Me.Label31.Location = New System.Drawing.Point(330, 170)
        Me.Label31.Name = "Label31"
        Me.Label74.Location = New System.Drawing.Point(430, 170)
        Me.Label74.Name = "Label74"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 193)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "PICHON"
        Me.Label33.Location = New System.Drawing.Point(130, 193)
        Me.Label33.Name = "Label33"
        Me.Label34.Location = New System.Drawing.Point(230, 193)
        Me.Label34.Name = "Label34"
        Me.Label35.Location = New System.Drawing.Point(330, 193)
        Me.Label35.Name = "Label35"
        Me.Label75.Location = New System.Drawing.Point(430, 193)
        Me.Label75.Name = "Label75"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 216)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "P.M. SOBRECAREY"
        Me.Label37.Location = New System.Drawing.Point(130, 216)
        Me.Label37.Name = "Label37"
        Me.Label38.Location = New System.Drawing.Point(230, 216)
        Me.Label38.Name = "Label38"
        Me.Label39.Location = New System.Drawing.Point(330, 216)
        Me.Label39.Name = "Label39"
        Me.Label76.Location = New System.Drawing.Point(430, 216)
        Me.Label76.Name = "Label76"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 239)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "POBLACION"
        Me.Label41.Location = New System.Drawing.Point(130, 239)
        Me.Label41.Name = "Label41"
        Me.Label42.Location = New System.Drawing.Point(230, 239)
        Me.Label42.Name = "Label42"
        Me.Label43.Location = New System.Drawing.Point(330, 239)
        Me.Label43.Name = "Label43"
        Me.Label77.Location = New System.Drawing.Point(430, 239)
        Me.Label77.Name = "Label77"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 262)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "SAN ANTONIO"
        Me.Label45.Location = New System.Drawing.Point(130, 262)
        Me.Label45.Name = "Label45"
        Me.Label46.Location = New System.Drawing.Point(230, 262)
        Me.Label46.Name = "Label46"
        Me.Label47.Location = New System.Drawing.Point(330, 262)
        Me.Label47.Name = "Label47"
        Me.Label78.Location = New System.Drawing.Point(430, 262)
        Me.Label78.Name = "Label78"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 285)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "SAN JOSE"
        Me.Label49.Location = New System.Drawing.Point(130, 285)
        Me.Label49.Name = "Label49"
        Me.Label50.Location = New System.Drawing.Point(230, 285)
        Me.Label50.Name = "Label50"
        Me.Label51.Location = New System.Drawing.Point(330, 285)
        Me.Label51.Name = "Label51"
        Me.Label79.Location = New System.Drawing.Point(430, 285)
        Me.Label79.Name = "Label79"
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(12, 308)
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "SAN LUIS"
        Me.Label85.Location = New System.Drawing.Point(130, 308)
        Me.Label85.Name = "Label85"
        Me.Label86.Location = New System.Drawing.Point(230, 308)
        Me.Label86.Name = "Label86"
        Me.Label87.Location = New System.Drawing.Point(330, 308)
        Me.Label87.Name = "Label87"
        Me.Label80.Location = New System.Drawing.Point(430, 308)
        Me.Label80.Name = "Label80"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(12, 331)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "SAN MIGUEL"
        Me.Label53.Location = New System.Drawing.Point(130, 331)
        Me.Label53.Name = "Label53"
        Me.Label54.Location = New System.Drawing.Point(230, 331)
        Me.Label54.Name = "Label54"
        Me.Label55.Location = New System.Drawing.Point(330, 331)
        Me.Label55.Name = "Label55"
        Me.Label81.Location = New System.Drawing.Point(430, 331)
        Me.Label81.Name = "Label81"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(12, 354)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "SAN PEDRO"
        Me.Label57.Location = New System.Drawing.Point(130, 354)
        Me.Label57.Name = "Label57"
        Me.Label58.Location = New System.Drawing.Point(230, 354)
        Me.Label58.Name = "Label58"
        Me.Label59.Location = New System.Drawing.Point(330, 354)
        Me.Label59.Name = "Label59"
        Me.Label82.Location = New System.Drawing.Point(430, 354)
        Me.Label82.Name = "Label82"
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 377)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "SANTIAGO"
        Me.Label61.Location = New System.Drawing.Point(130, 377)
        Me.Label61.Name = "Label61"
        Me.Label62.Location = New System.Drawing.Point(230, 377)
        Me.Label62.Name = "Label62"
        Me.Label63.Location = New System.Drawing.Point(330, 377)
        Me.Label63.Name = "Label63"
        Me.Label83.Location = New System.Drawing.Point(430, 377)
        Me.Label83.Name = "Label83"
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(12, 400)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "STA. FE"
        Me.Label65.Location = New System.Drawing.Point(130, 400)
        Me.Label65.Name = "Label65"
        Me.Label66.Location = New System.Drawing.Point(230, 400)
        Me.Label66.Name = "Label66"
        Me.Label67.Location = New System.Drawing.Point(330, 400)
        Me.Label67.Name = "Label67"
        Me.Label84.Location = New System.Drawing.Point(430, 400)
        Me.Label84.Name = "Label84"
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(12, 423)
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "TOTAL"
        Me.Label92.Location = New System.Drawing.Point(130, 423)
        Me.Label92.Name = "Label92"
        Me.Label93.Location = New System.Drawing.Point(230, 423)
        Me.Label93.Name = "Label93"
        Me.Label94.Location = New System.Drawing.Point(330, 423)
        Me.Label94.Name = "Label94"
        Me.Label95.Location = New System.Drawing.Point(430, 423)
        Me.Label95.Name = "Label95"
        Me.Button1.Location = New System.Drawing.Point(530, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Refresh"
        Me.Button2.Location = New System.Drawing.Point(530, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Print"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(530, 96)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "leaders"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(630, 463)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label95)
        Me.Name = "databybrgy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DATA BY BARANGAY"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
