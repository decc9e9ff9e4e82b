' Counts name rows per village in two MySQL tables and folds each count into that village's label
' total on the form. Each step queries one barangay and counts the rows it gets back. It then adds
' that count to the label's numeric text when CheckBox1 is ticked, or subtracts it when not. Steps
' call the next one directly, forming two chains: the lansania household chain from PICHONhhl to
' totalpercentrec, and the pco chain from alvarpco onward. The adapter steps call conns() before
' using conn1, and all of them overwrite pagingDS2 and sRecord_Count, so those fields reflect only
' the most recent step.
Imports MySql.Data.MySqlClient
Partial Public Class databybrgy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilt by every adapter step, so after a chain it holds only the last village's rows, under
    ''' the table name that step used.
    ''' </summary>
    Dim pagingDS2 As DataSet
    ''' <summary>
    ''' Overwritten by each adapter step from its second fill, so it reflects only the latest
    ''' village queried.
    ''' </summary>
    Dim sRecord_Count As Integer
    ''' <summary>
    ''' Read from application settings; alvarpco opens its own connection with it instead of going
    ''' through conn1.
    ''' </summary>
    Dim connStrr As String = My.Settings.caragavotersdbConnectionString

    ''' <summary>
    ''' Each label holds one village's running total: Label33 to Label65 and Label85 for the
    ''' household villages, and Label4, Label9, Label13, Label17 and Label21 for ALVAR, CANINGAG,
    ''' D.L. BALANTE, LAMIAWAN and MANORIGAO.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its checked state picks the sign for every step: ticked adds each village count to its
    ''' label, unticked subtracts it, so running a chain twice with opposite states cancels out.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' First link of the household chain. Each lansania step calls the next one after its Try block, so
    ''' a failing village shows its message and the chain still goes on. The order is PICHON, P.M.
    ''' SOBRECAREY, POBLACION, SAN ANTONIO, SAN JOSE, SAN LUIS, SAN MIGUEL, SAN PEDRO, SANTIAGO,
    ''' STA. FE, then totalpercentrec.
    ''' </summary>
    Private Sub PICHONhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            ' Must run before the adapter is built, since the adapter is handed conn1 as it stands
            ' at this point.
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'PICHON' ", conn1)
            ' The same query runs twice: once into DT, which feeds the count, and again into a
            ' fresh pagingDS2.
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            ' The Select only projects the names column and filters nothing, so x is the number of
            ' rows returned, rows with a null name included; three matching rows give 3.
            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x
            ' With a numeric operand, Visual Basic turns the label text into a number, does the
            ' arithmetic and writes the result back as text: "10" with 3 rows becomes "13" when
            ' ticked and "7" when not. Non-numeric text throws, jumping to the Catch and skipping
            ' remainPICHON and the connection close.
            If CheckBox1.Checked = True Then
                Label33.Text = Label33.Text + total
            Else
                Label33.Text = Label33.Text - total
            End If

            ' Runs while conn1 is still open, before it is closed and disposed.
            remainPICHON()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        ' Sits after End Try, so PICHON's outcome never stops SOBRECAREYhhl; the calls nest, so
        ' each household step returns only after totalpercentrec has finished.
        SOBRECAREYhhl()
    End Sub

    ''' <summary>
    ''' Same steps as PICHONhhl for P.M. SOBRECAREY, updating Label37; the LIKE pattern holds no
    ''' wildcard characters, so it matches the whole barangay value.
    ''' </summary>
    Private Sub SOBRECAREYhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'P.M. SOBRECAREY' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label37.Text = Label37.Text + total
            Else
                Label37.Text = Label37.Text - total
            End If
            remainSOBRECAREY()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        POBLACIONhhl()
    End Sub

    ''' <summary>
    ''' POBLACION step, updating Label41 before handing off to SAN ANTONIO.
    ''' </summary>
    Private Sub POBLACIONhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'POBLACION' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label41.Text = Label41.Text + total
            Else
                Label41.Text = Label41.Text - total
            End If
            remainPOBLACION()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        SANANTONIOhhl()
    End Sub

    ''' <summary>
    ''' SAN ANTONIO step, updating Label45.
    ''' </summary>
    Private Sub SANANTONIOhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'SAN ANTONIO' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label45.Text = Label45.Text + total
            Else
                Label45.Text = Label45.Text - total
            End If
            remainSANANTONIO()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        SANJOSEhhl()
    End Sub

    ''' <summary>
    ''' SAN JOSE step, updating Label49.
    ''' </summary>
    Private Sub SANJOSEhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'SAN JOSE' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label49.Text = Label49.Text + total
            Else
                Label49.Text = Label49.Text - total
            End If
            remainSANJOSE()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        SANLUIShhl()
    End Sub

    ''' <summary>
    ''' SAN LUIS step; it updates Label85, while its neighbours in the chain use Label49 and
    ''' Label53.
    ''' </summary>
    Private Sub SANLUIShhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'SAN LUIS' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label85.Text = Label85.Text + total
            Else
                Label85.Text = Label85.Text - total
            End If
            remainSANLUIS()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        SANMIGUELhhl()
    End Sub

    ''' <summary>
    ''' SAN MIGUEL step, updating Label53.
    ''' </summary>
    Private Sub SANMIGUELhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'SAN MIGUEL' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label53.Text = Label53.Text + total
            Else
                Label53.Text = Label53.Text - total
            End If
            remainSANMIGUEL()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        SANPEDROhhl()
    End Sub

    ''' <summary>
    ''' SAN PEDRO step, updating Label57.
    ''' </summary>
    Private Sub SANPEDROhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'SAN PEDRO' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label57.Text = Label57.Text + total
            Else
                Label57.Text = Label57.Text - total
            End If
            remainSANPEDRO()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        SANTIAGOhhl()
    End Sub

    ''' <summary>
    ''' SANTIAGO step, updating Label61.
    ''' </summary>
    Private Sub SANTIAGOhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'SANTIAGO' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label61.Text = Label61.Text + total
            Else
                Label61.Text = Label61.Text - total
            End If
            remainSANTIAGO()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        STAFEhhl()
    End Sub

    ''' <summary>
    ''' Last household step: after updating Label65 it calls totalpercentrec, which runs once every
    ''' village has been tried, even if some of them failed.
    ''' </summary>
    Private Sub STAFEhhl()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM lansania where barangay LIKE  'STA. FE' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "lansania_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x

            If CheckBox1.Checked = True Then
                Label65.Text = Label65.Text + total
            Else
                Label65.Text = Label65.Text - total
            End If
            remainSTAFE()
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        ' Reached whether or not the STA. FE query or label update threw.
        totalpercentrec()

    End Sub


    ''' <summary>
    ''' Starts the pco chain. Unlike the adapter steps, it has the server compute COUNT(*) with an
    ''' exact = match and uses its own connection built from connStrr. The Using blocks close and
    ''' dispose that connection even when the query throws.
    ''' </summary>
    Public Sub alvarpco()
        Dim countSQL As String
        countSQL = "SELECT COUNT(*) FROM pco where barangay =  'ALVAR' "
        Using conn As New MySqlConnection(connStrr)
            Using MySqlCommand As New MySqlCommand()
                With MySqlCommand
                    .Connection = conn
                    .CommandText = countSQL
                    .CommandType = CommandType.Text
                End With
                Try
                    ' Opened inside the Try, so a connection failure shows its message and leaves
                    ' Label4 unchanged.
                    conn.Open()
                    ' COUNT(*) comes back as a 64-bit value and is read as one.
                    Dim UserCnt As Int64 = Convert.ToInt64(MySqlCommand.ExecuteScalar())
                    If CheckBox1.Checked = True Then
                        ' Same text-to-number arithmetic as the household steps, with an Int64 in
                        ' place of a Double.
                        Label4.Text = Label4.Text + UserCnt
                    Else
                        Label4.Text = Label4.Text - UserCnt
                    End If
                    conn1.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End Using
        End Using
        ' Called after both Using blocks end, so CANINGAG runs once ALVAR's connection is
        ' released, whether or not the count succeeded.
        CANINGAGpco()
    End Sub

    ''' <summary>
    ''' Adapter-based pco step, built like the household steps but reading table pco, filling
    ''' pagingDS2 under pco_table and calling no remain method; Label9 gets the CANINGAG count.
    ''' </summary>
    Private Sub CANINGAGpco()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM pco where barangay LIKE  'CANINGAG' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x
            ' Same text-to-number arithmetic as the household steps; text that is not a number
            ' skips the close below and only shows the message.
            If CheckBox1.Checked = True Then
                Label9.Text = Label9.Text + total
            Else
                Label9.Text = Label9.Text - total
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        ' After End Try, so D.L. BALANTE still runs when CANINGAG fails.
        BALANTEpco()
    End Sub

    ''' <summary>
    ''' D.L. BALANTE step, updating Label13; the dots in the name are literal, not LIKE wildcards.
    ''' </summary>
    Private Sub BALANTEpco()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM pco where barangay LIKE  'D.L. BALANTE' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x
            If CheckBox1.Checked = True Then
                Label13.Text = Label13.Text + total
            Else
                Label13.Text = Label13.Text - total
            End If

            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        LAMIAWANpco()
    End Sub

    ''' <summary>
    ''' LAMIAWAN step, updating Label17.
    ''' </summary>
    Private Sub LAMIAWANpco()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM pco where barangay LIKE  'LAMIAWAN' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x
            If CheckBox1.Checked = True Then
                Label17.Text = Label17.Text + total
            Else
                Label17.Text = Label17.Text - total
            End If

            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        MANORIGAOpco()
    End Sub

    ''' <summary>
    ''' MANORIGAO step, updating Label21 before handing off to MERCEDESpco.
    ''' </summary>
    Private Sub MANORIGAOpco()
        Try

            Dim DT As New DataTable
            Dim SDA As MySqlDataAdapter
            conns()
            SDA = New MySqlDataAdapter("SELECT names FROM pco where barangay LIKE  'MANORIGAO' ", conn1)
            SDA.Fill(DT)
            pagingDS2 = New DataSet
            SDA.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count

            Dim x As Integer = Aggregate row In DT _
                                Select a = row.Field(Of String)("names") Into Count()
            Dim total As Double

            total = x
            If CheckBox1.Checked = True Then
                Label21.Text = Label21.Text + total
            Else
                Label21.Text = Label21.Text - total
            End If

            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

        End Try
        ' Reached whether or not this step's query or label update failed, so the pco chain keeps
        ' going.
        MERCEDESpco()
    End Sub
End Class
