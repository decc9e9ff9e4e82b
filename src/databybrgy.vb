' Builds a per-barangay progress table: for each barangay it counts rows in full_data_entry
' (entered) and full_data (full), then shows remaining as full minus entered and the floored
' entered-to-full percentage. Label texts act as the shared state: count labels are written first,
' then read back as numbers by the remain methods and totalpercentrec, so counts must be in place
' before those run. Thirteen barangays are counted in one parameterized loop on load, and the
' other four by a chain of methods where each step calls the next. A second chain adjusts entered
' counts by lansania rows, adding when CheckBox1 is checked and subtracting when it is not.
' Button2 hides the controls and sends an image of the form to print preview.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class databybrgy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First step of the chain started by Load: counts SAN MIGUEL rows in full_data_entry into
    ''' Label53, then calls SANMIGUEL2 whether or not the query succeeded.
    ''' </summary>
    Private Sub SANMIGUEL() 'get fullname 

        Try
            Dim table1 As New DataTable
            Call conns()
            ' The pattern has no % or _ wildcard, so LIKE selects whole-value matches rather than
            ' partial ones.
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data_entry where barangay LIKE  '" & "SAN MIGUEL" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            ' The adapter runs the query a second time here, replacing the shared pagingDS2 and
            ' sRecord_Count; each later step overwrites both again, so after the chain they hold
            ' the last step's rows.
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            ' Projecting to strings and counting gives the number of rows in table1; a NULL name
            ' still counts, because its ToString is an empty string.
            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            ' Label53 now holds the entered count as text; remainSANMIGUEL and totalpercentrec
            ' later read it back as a number.
            Label53.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            ' On failure a message box appears and Label53 keeps whatever text it had before,
            ' either its designer text or an earlier count.
            MsgBox(ex.Message)
        Finally


        End Try
        ' This call is outside the Try, so the chain keeps going even when this step's query
        ' fails.
        SANMIGUEL2()

    End Sub


    ''' <summary>
    ''' Same steps against full_data, writing the full count for SAN MIGUEL into Label54, then
    ''' moving on to SANPEDRO.
    ''' </summary>
    Private Sub SANMIGUEL2() 'get fullname

        Try
            Dim table1 As New DataTable
            Call conns()
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data where barangay LIKE  '" & "SAN MIGUEL" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label54.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try

        SANPEDRO()

    End Sub
    ''' <summary>
    ''' Label texts are strings, and VB converts both to Double for the subtraction. For example,
    ''' full "120" and entered "37" give 83 remaining and 37/120*100 = 30.83, floored to 30.
    ''' </summary>
    Private Sub remainSANMIGUEL()

        Label55.Text = Label54.Text - Label53.Text
        ' If Label54 is 0, the Double division yields Infinity or NaN instead of raising an error,
        ' and that value is what the percentage label shows.
        Dim percentagesanmigueldata = Val(Label53.Text) / Val(Label54.Text) * 100
        percentagesanmigueldata = Math.Floor(percentagesanmigueldata)
        Label81.Text = percentagesanmigueldata
        ' Both operands are strings here, so + concatenates, giving for example "30%".
        Label81.Text = Label81.Text + "%"

    End Sub
    ''' <summary>
    ''' Counts SAN PEDRO rows in full_data_entry into Label57, then calls SANPEDRO2.
    ''' </summary>
    Private Sub SANPEDRO() 'get fullname 

        Try
            Dim table1 As New DataTable
            Call conns()
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data_entry where barangay LIKE  '" & "SAN PEDRO" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label57.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        SANPEDRO2()

    End Sub


    ''' <summary>
    ''' Counts SAN PEDRO rows in full_data into Label58, then calls SANTIAGO.
    ''' </summary>
    Private Sub SANPEDRO2() 'get fullname

        Try
            Dim table1 As New DataTable
            Call conns()
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data where barangay LIKE  '" & "SAN PEDRO" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label58.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try

        SANTIAGO()

    End Sub
    ''' <summary>
    ''' Same rule as remainSANMIGUEL: remaining goes into Label59 and the floored percentage into
    ''' Label82.
    ''' </summary>
    Private Sub remainSANPEDRO()

        Label59.Text = Label58.Text - Label57.Text
        Dim percentagesanpedrodata = Val(Label57.Text) / Val(Label58.Text) * 100
        percentagesanpedrodata = Math.Floor(percentagesanpedrodata)
        Label82.Text = percentagesanpedrodata
        Label82.Text = Label82.Text + "%"

    End Sub
    ''' <summary>
    ''' Counts SANTIAGO rows in full_data_entry into Label61, then calls SANTIAGO2.
    ''' </summary>
    Private Sub SANTIAGO() 'get fullname 

        Try
            Dim table1 As New DataTable
            Call conns()
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data_entry where barangay LIKE  '" & "SANTIAGO" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label61.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        SANTIAGO2()

    End Sub


    ''' <summary>
    ''' Counts SANTIAGO rows in full_data into Label62, then calls STAFE.
    ''' </summary>
    Private Sub SANTIAGO2() 'get fullname

        Try
            Dim table1 As New DataTable
            Call conns()
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data where barangay LIKE  '" & "SANTIAGO" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label62.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        STAFE()

    End Sub
    ''' <summary>
    ''' Remaining for SANTIAGO goes into Label63 and the percentage into Label83.
    ''' </summary>
    Private Sub remainSANTIAGO()

        Label63.Text = Label62.Text - Label61.Text
        Dim percentagesantiagodata = Val(Label61.Text) / Val(Label62.Text) * 100
        percentagesantiagodata = Math.Floor(percentagesantiagodata)
        Label83.Text = percentagesantiagodata
        Label83.Text = Label83.Text + "%"

    End Sub

    ''' <summary>
    ''' Counts STA. FE rows in full_data_entry into Label65, then calls STAFE2.
    ''' </summary>
    Private Sub STAFE() 'get fullname 

        Try
            Dim table1 As New DataTable
            Call conns()
            ' The period in "STA. FE" is not a LIKE wildcard, so it matches literally.
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data_entry where barangay LIKE  '" & "STA. FE" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label65.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        STAFE2()

    End Sub


    ''' <summary>
    ''' Last step of the chain: it writes Label66 and calls nothing further, so control unwinds back
    ''' through every step to Load.
    ''' </summary>
    Private Sub STAFE2() 'get fullname

        Try
            Dim table1 As New DataTable
            Call conns()
            Dim adp1 As New MySqlDataAdapter("SELECT name FROM full_data where barangay LIKE  '" & "STA. FE" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "full_data_entry_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("name").ToString()).Count()

            Label66.Text = count
            conn1.Close() 'close connection 
            conn1.Dispose()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try


    End Sub
    ''' <summary>
    ''' Remaining for STA. FE goes into Label67 and the percentage into Label84.
    ''' </summary>
    Private Sub remainSTAFE()

        Label67.Text = Label66.Text - Label65.Text
        Dim percentagesantafedata = Val(Label65.Text) / Val(Label66.Text) * 100
        percentagesantafedata = Math.Floor(percentagesantafedata)
        Label84.Text = percentagesantafedata
        Label84.Text = Label84.Text + "%"

    End Sub
    ''' <summary>
    ''' Counts the entered (full_data_entry) and full (full_data) rows of the barangays that have no
    ''' step of their own, runs the SAN MIGUEL ... STA. FE steps, then each remaining, percentage and
    ''' the totals, with the leaders while CheckBox1 is checked. Button1 counts again.
    ''' </summary>
    Private Sub databybrgy_Load(sender As Object, e As EventArgs) Handles MyBase.Load, Button1.Click
        ' The order here must match the label pairs: names(k) is counted into labels(2k) from
        ' full_data_entry and into labels(2k+1) from full_data.
        Dim names() As String = {"ALVAR", "CANINGAG", "D.L. BALANTE", "LAMIAWAN", "MANORIGAO", "MERCEDES", "PALMA GIL", "PICHON", "P.M. SOBRECAREY", "POBLACION", "SAN ANTONIO", "SAN JOSE", "SAN LUIS"}
        ' There are 26 labels, two for each of the 13 names; the loop bound of 25 depends on that
        ' size.
        Dim labels() As Label = {Label4, Label5, Label9, Label10, Label13, Label14, Label17, Label18, Label21, Label22, Label25, Label26, Label29, Label30, Label33, Label34, Label37, Label38, Label41, Label42, Label45, Label46, Label49, Label50, Label85, Label86}
        ' One conns() call and one conclos() call surround the whole loop, so all 26 counts go
        ' through the same conn1.
        conns()
        For i = 0 To 25
            ' For example, i = 5 picks full_data (5 Mod 2 = 1), names(2) = "D.L. BALANTE" and
            ' labels(5) = Label14.
            Dim cmd As New MySqlCommand("SELECT COUNT(*) FROM " & {"full_data_entry", "full_data"}(i Mod 2) & " where barangay = @barangay", conn1)
            cmd.Parameters.AddWithValue("@barangay", names(i \ 2))
            ' ExecuteScalar returns an Object, which VB converts implicitly to the label's text.
            labels(i).Text = cmd.ExecuteScalar()
        Next
        conclos()
        ' The whole SAN MIGUEL to STA. FE chain finishes inside this call, so all 34 count labels
        ' are filled before the remain and total methods read them.
        SANMIGUEL()
        remainalvar()
        remainCANINGAG()
        remainBALANTE()
        remainLAMIAWAN()
        remainMANORIGAO()
        remainMERCEDES()
        remainPALMAGIL()
        remainPICHON()
        remainSOBRECAREY()
        remainPOBLACION()
        remainSANANTONIO()
        remainSANJOSE()
        remainSANLUIS()
        remainSANMIGUEL()
        remainSANPEDRO()
        remainSANTIAGO()
        remainSTAFE()
        ' Totals run after every count is in place; changes made to count labels after this point
        ' show up in Label92 to Label95 only after another load.
        totalpercentrec()
        ' Runs only when CheckBox1 is checked; a Button1 click first resets every count from the
        ' database and then reaches this line again.
        If CheckBox1.Checked Then alvarpco()
    End Sub

    ''' <summary>
    ''' Compact form of the rule used in remainSANMIGUEL: remaining is full minus entered, and &amp;
    ''' joins the floored percentage with "%".
    ''' </summary>
    Private Sub remainalvar()
        Label6.Text = Label5.Text - Label4.Text
        ' For example, Label4 "45" and Label5 "60" give 75, shown as "75%", with Label6 "15".
        Label68.Text = Math.Floor(Val(Label4.Text) / Val(Label5.Text) * 100) & "%"
    End Sub
    Private Sub remainCANINGAG()
        Label11.Text = Label10.Text - Label9.Text
        Label69.Text = Math.Floor(Val(Label9.Text) / Val(Label10.Text) * 100) & "%"
    End Sub
    ''' <summary>
    ''' D.L. BALANTE uses Label13 and Label14, the third pair in the Load loop.
    ''' </summary>
    Private Sub remainBALANTE()
        Label15.Text = Label14.Text - Label13.Text
        Label70.Text = Math.Floor(Val(Label13.Text) / Val(Label14.Text) * 100) & "%"
    End Sub
    Private Sub remainLAMIAWAN()
        Label19.Text = Label18.Text - Label17.Text
        Label71.Text = Math.Floor(Val(Label17.Text) / Val(Label18.Text) * 100) & "%"
    End Sub
    Private Sub remainMANORIGAO()
        Label23.Text = Label22.Text - Label21.Text
        Label72.Text = Math.Floor(Val(Label21.Text) / Val(Label22.Text) * 100) & "%"
    End Sub
    Private Sub remainMERCEDES()
        Label27.Text = Label26.Text - Label25.Text
        Label73.Text = Math.Floor(Val(Label25.Text) / Val(Label26.Text) * 100) & "%"
    End Sub
    Private Sub remainPALMAGIL()
        Label31.Text = Label30.Text - Label29.Text
        Label74.Text = Math.Floor(Val(Label29.Text) / Val(Label30.Text) * 100) & "%"
    End Sub
    ''' <summary>
    ''' PICHON reads Label33 and Label34, written as the eighth pair in the Load loop.
    ''' </summary>
    Private Sub remainPICHON()
        Label35.Text = Label34.Text - Label33.Text
        Label75.Text = Math.Floor(Val(Label33.Text) / Val(Label34.Text) * 100) & "%"
    End Sub
    Private Sub remainSOBRECAREY()
        Label39.Text = Label38.Text - Label37.Text
        Label76.Text = Math.Floor(Val(Label37.Text) / Val(Label38.Text) * 100) & "%"
    End Sub
    Private Sub remainPOBLACION()
        Label43.Text = Label42.Text - Label41.Text
        Label77.Text = Math.Floor(Val(Label41.Text) / Val(Label42.Text) * 100) & "%"
    End Sub
    Private Sub remainSANANTONIO()
        Label47.Text = Label46.Text - Label45.Text
        Label78.Text = Math.Floor(Val(Label45.Text) / Val(Label46.Text) * 100) & "%"
    End Sub
    Private Sub remainSANJOSE()
        Label51.Text = Label50.Text - Label49.Text
        Label79.Text = Math.Floor(Val(Label49.Text) / Val(Label50.Text) * 100) & "%"
    End Sub
    ''' <summary>
    ''' SAN LUIS is the last loop pair (Label85 and Label86), which is why its labels fall outside
    ''' the running numbering.
    ''' </summary>
    Private Sub remainSANLUIS()
        Label87.Text = Label86.Text - Label85.Text
        Label80.Text = Math.Floor(Val(Label85.Text) / Val(Label86.Text) * 100) & "%"
    End Sub
    ''' <summary>
    ''' The same rule over all barangays: entered into Label92, full into Label93, remaining into
    ''' Label94 and percentage into Label95.
    ''' </summary>
    Private Sub totalpercentrec()
        ' Entered and full are aligned by index: the 13 loop barangays in loop order, then SAN
        ' MIGUEL, SAN PEDRO, SANTIAGO and STA. FE.
        Dim entered() As Label = {Label4, Label9, Label13, Label17, Label21, Label25, Label29, Label33, Label37, Label41, Label45, Label49, Label85, Label53, Label57, Label61, Label65}
        Dim full() As Label = {Label5, Label10, Label14, Label18, Label22, Label26, Label30, Label34, Label38, Label42, Label46, Label50, Label86, Label54, Label58, Label62, Label66}
        ' Val reads the leading number of each text and returns 0 for text with none, so a label
        ' left non-numeric adds nothing to the sum.
        Label92.Text = entered.Sum(Function(x) Val(x.Text))
        Label93.Text = full.Sum(Function(x) Val(x.Text))
        Label94.Text = Label93.Text - Label92.Text
        ' With entered 900 and full 1200 the total shows "75%"; a full total of 0 gives the same
        ' Infinity or NaN result as the per-barangay rows.
        Label95.Text = Math.Floor(Val(Label92.Text) / Val(Label93.Text) * 100) & "%"
    End Sub
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' The buttons and the checkbox are hidden before printing so the captured image of the form
    ''' leaves them out, then shown again once Print returns.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Button1.Visible = False
        Button2.Visible = False
        CheckBox1.Visible = False
        PrintForm1.Form = Me
        PrintForm1.PrinterSettings.Copies = 1
        ' Margins are given in hundredths of an inch, so each side is one tenth of an inch.
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        PrintForm1.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = System.Drawing.Printing.PaperKind.Letter
        ' Sends the output to a preview window instead of straight to a printer.
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
        PrintForm1.Print()
        Button1.Visible = True
        Button2.Visible = True
        CheckBox1.Visible = True

    End Sub

    ''' <summary>
    ''' Fires on every toggle, both check and uncheck.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' This handler does not call the lansania methods itself. It only shows loadingform labelled
        ' "leaders" and starts that form's timer.
        loadingform.Show()
        loadingform.Label4.Text = "leaders"
        loadingform.Timer1.Enabled = True
        loadingform.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Adds or subtracts ALVAR's lansania count on Label4, then runs CANINGAGhhl, which starts the
    ''' per-village lansania chain.
    ''' </summary>
    Private Sub alvarhhl()

        Dim selectString As String
        Dim sqlConnection1 As MySqlConnection
        Dim command As MySqlCommand
        Dim res As Long

        selectString = "SELECT COUNT(*) FROM lansania where barangay =  '" & "ALVAR" & "' "

        ' alvarhhl makes its own connection from connStrr, and the Using block disposes it,
        ' instead of going through conn1.
        sqlConnection1 = New MySqlConnection(connStrr)

        Using sqlConnection1

            command = New MySqlCommand()
            Using command
                With command
                    .Connection = sqlConnection1
                    .CommandText = selectString
                    .CommandType = CommandType.Text
                End With

                Try
                    sqlConnection1.Open()
                    ' COUNT(*) comes back as a 64-bit value and is read as one.
                    res = Convert.ToInt64(command.ExecuteScalar)
                    ' Checking adds the lansania count and unchecking removes it, so a check
                    ' followed by an uncheck returns Label4 to its earlier value as long as the
                    ' count has not changed in between. For example, "40" with 5 rows becomes 45,
                    ' then 40.
                    If CheckBox1.Checked = True Then
                        Label4.Text = Label4.Text + res
                    Else
                        Label4.Text = Label4.Text - res
                    End If

                    conn1.Close() 'close connection 
                    ' Runs only on success, refreshing Label6 and Label68 from the changed Label4.
                    remainalvar()

                Catch exc As Exception
                    MsgBox(exc.Message)
                End Try
            End Using

        End Using
        ' Called after both Using blocks, so the chain continues even when the ALVAR query fails.
        CANINGAGhhl()
    End Sub

    ''' <summary>
    ''' Counts CANINGAG rows in lansania by reading the names column and counting the returned rows,
    ''' then shifts Label9 up or down by that count.
    ''' </summary>
    Private Sub CANINGAGhhl() 'get fullname 

        Try

            Dim table1 As New DataTable
            Call conns()

            Dim adp1 As New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  '" & "CANINGAG" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "lansania_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("names").ToString()).Count()

            ' Converting to Double keeps the label arithmetic numeric, in the same way as the
            ' Long in alvarhhl.
            Dim canhhl As Double = count
            ' The direction comes from CheckBox1 at the time this runs, and it is the same rule
            ' used for ALVAR.
            If CheckBox1.Checked = True Then
                Label9.Text = Label9.Text + (canhhl)
            Else
                Label9.Text = Label9.Text - (canhhl)
            End If
            ' Only CANINGAG's remaining and percentage are refreshed here; totalpercentrec is not
            ' called in this chain, so Label92 to Label95 keep their earlier values.
            remainCANINGAG()


            conn1.Close() 'close connection 
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        ' Outside the Try, so the next barangay is processed even if this one fails.
        BALANTEhhl()
    End Sub

    ''' <summary>
    ''' Applies the same lansania adjustment to D.L. BALANTE on Label13, then calls LAMIAWANhhl.
    ''' </summary>
    Private Sub BALANTEhhl() 'get fullname 

        Try

            Dim table1 As New DataTable
            Call conns()

            Dim adp1 As New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  '" & "D.L. BALANTE" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "lansania_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("names").ToString()).Count()

            Dim canhhl As Double = count
            If CheckBox1.Checked = True Then
                Label13.Text = Label13.Text + (canhhl)
            Else
                Label13.Text = Label13.Text - (canhhl)
            End If
            remainBALANTE()

            conn1.Close() 'close connection 
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        LAMIAWANhhl()
    End Sub

    ''' <summary>
    ''' Applies the same adjustment to LAMIAWAN on Label17, then calls MANORIGAOhhl.
    ''' </summary>
    Private Sub LAMIAWANhhl() 'get fullname 

        Try

            Dim table1 As New DataTable
            Call conns()

            Dim adp1 As New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  '" & "LAMIAWAN" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "lansania_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("names").ToString()).Count()

            Dim canhhl As Double = count
            If CheckBox1.Checked = True Then
                Label17.Text = Label17.Text + (canhhl)
            Else
                Label17.Text = Label17.Text - (canhhl)
            End If
            remainLAMIAWAN()

            conn1.Close() 'close connection 
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        MANORIGAOhhl()
    End Sub

    ''' <summary>
    ''' Applies the same adjustment to MANORIGAO on Label21, then calls MERCEDEShhl.
    ''' </summary>
    Private Sub MANORIGAOhhl() 'get fullname 

        Try

            Dim table1 As New DataTable
            Call conns()

            Dim adp1 As New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  '" & "MANORIGAO" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "lansania_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("names").ToString()).Count()

            Dim canhhl As Double = count
            If CheckBox1.Checked = True Then
                Label21.Text = Label21.Text + (canhhl)
            Else
                Label21.Text = Label21.Text - (canhhl)
            End If
            remainMANORIGAO()

            conn1.Close() 'close connection 
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        MERCEDEShhl()
    End Sub

    ''' <summary>
    ''' Applies the same adjustment to MERCEDES on Label25, then calls PALMAGILhhl.
    ''' </summary>
    Private Sub MERCEDEShhl() 'get fullname 

        Try

            Dim table1 As New DataTable
            Call conns()

            Dim adp1 As New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  '" & "MERCEDES" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "lansania_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("names").ToString()).Count()

            Dim canhhl As Double = count
            If CheckBox1.Checked = True Then
                Label25.Text = Label25.Text + (canhhl)
            Else
                Label25.Text = Label25.Text - (canhhl)
            End If
            remainMERCEDES()

            conn1.Close() 'close connection 
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        PALMAGILhhl()
    End Sub

    ''' <summary>
    ''' Applies the same adjustment to PALMA GIL on Label29, then refreshes its remaining and
    ''' percentage through remainPALMAGIL.
    ''' </summary>
    Private Sub PALMAGILhhl() 'get fullname 

        Try

            Dim table1 As New DataTable
            Call conns()

            Dim adp1 As New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  '" & "PALMA GIL" & "' ", conn1)
            adp1.Fill(table1)

            pagingDS2 = New DataSet()
            adp1.Fill(pagingDS2, "lansania_table")

            'determine how many records are going to be shown
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim count = table1.AsEnumerable().Select(Function(x) x("names").ToString()).Count()

            Dim canhhl As Double = count
            If CheckBox1.Checked = True Then
                Label29.Text = Label29.Text + (canhhl)
            Else
                Label29.Text = Label29.Text - (canhhl)
            End If
            remainPALMAGIL()

            conn1.Close() 'close connection 
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally


        End Try
        ' Hands off to PICHONhhl, continuing the same per-barangay order used in the Load loop.
        PICHONhhl()
    End Sub

End Class
