' Counts the rows stored for each barangay in the pco and bcc tables and adds each count to, or
' subtracts it from, a numeric label on the form, depending on whether CheckBox1 is ticked. Each
' private step runs one query, updates its own label and then calls the next step. Calling
' MERCEDESpco therefore walks every pco barangay in a fixed order and then carries on into the bcc
' steps. The steps share conn1, the connsel.conns() call, the pagingDS2 and sRecord_Count fields
' and CheckBox1's state; alvarbcc alone builds its own connection from connStrr. A step that
' throws shows the message and still calls the next step, so one failure does not stop the chain.
Imports MySql.Data.MySqlClient

Partial Public Class databybrgy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two labels hold the running totals for the MERCEDES and PALMA GIL steps; their text
    ''' must stay parseable as a number for the arithmetic below.
    ''' </summary>
    Friend WithEvents Label25 As Label
    Friend WithEvents Label29 As Label

#Region "PCO"

    ''sql statement kay MERCEDES in pco

    Private Sub MERCEDESpco()
        ' Everything up to Catch is guarded. A failed query, or label text CDbl cannot read, shows
        ' a message box and leaves this step's label as it was.
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            ' Each step calls this before it touches conn1, because the step before it ended by
            ' closing and disposing conn1.
            connsel.conns()
            ' The pattern holds no % or _ wildcards, so LIKE matches only barangay values equal to
            ' this literal, and the step counts a single barangay.
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'MERCEDES' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            ' This first Fill loads the rows that the LINQ count below works on.
            dAdapter.Fill(sTable)
            ' The same query runs a second time into a fresh shared DataSet under "pco_table".
            ' Because each pco step replaces pagingDS2, only the last pco step to succeed leaves
            ' its rows there.
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            ' sRecord_Count comes from the second Fill, so it normally equals the count put into
            ' data below; like pagingDS2, each pco step overwrites it.
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            ' Convert.ToString turns a NULL names value into an empty string, so every row is
            ' counted. Example: 12 rows with one NULL name add 12.
            data = (From row As DataRow In sTable
                   Let colA = Convert.ToString(row("names"))
                   Select colA).Count
            ' Holding the count as a Double keeps the label arithmetic below in Double.
            num = data
            ' When ticked, the count is added; when cleared, it is subtracted. Example: Label25
            ' shows "40" and 12 rows match, so it becomes 52 when ticked or 28 when cleared.
            ' Ticking and then clearing with unchanged data brings it back to 40, and clearing
            ' first from "0" gives -12.
            If CheckBox1.Checked = True Then
                ' CDbl needs the label text to be numeric; empty or non-numeric text throws into
                ' the Catch before the label is written. The Double sum is turned back into text
                ' when it is assigned.
                Label25.Text = CDbl(Label25.Text) + num
            Else
                Label25.Text = CDbl(Label25.Text) - num
            End If
            ' If an earlier line throws, these lines are skipped, because the Catch neither closes
            ' nor disposes conn1.
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            ' Only the message is shown; the exception is not rethrown, so control falls through
            ' to the next step.
            MsgBox(ex.Message)
        Finally

        End Try
        ' This call sits after End Try, so it runs whether this step succeeded or failed.
        PALMAGILpco()
    End Sub
    ''sql statement kay PALMA GIL in pco
    Private Sub PALMAGILpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'PALMA GIL' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            ' Same counting as the MERCEDES step: every returned row counts once, whatever its
            ' names value.
            data = (From row As DataRow In sTable
                   Let colA = Convert.ToString(row("names"))
                   Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' PALMA GIL's total lives in Label29 and follows the same add-or-subtract rule on
                ' CheckBox1.
                Label29.Text = CDbl(Label29.Text) + num
            Else
                Label29.Text = CDbl(Label29.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        ' Passes control on to the PICHON step regardless of this step's outcome.
        PICHONpco()
    End Sub
    ''sql statement kay PICHON in pco
    Private Sub PICHONpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'PICHON' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                   Let colA = Convert.ToString(row("names"))
                   Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' PICHON updates Label33; each pco step owns exactly one label.
                Label33.Text = CDbl(Label33.Text) + num
            Else
                Label33.Text = CDbl(Label33.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SOBRECAREYpco()
    End Sub
    ''sql statement kay P.M. SOBRECAREY in pco
    Private Sub SOBRECAREYpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            ' The literal includes the "P.M." prefix, so only rows stored with that exact text are
            ' counted.
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'P.M. SOBRECAREY' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' P.M. SOBRECAREY's total goes to Label37.
                Label37.Text = CDbl(Label37.Text) + num
            Else
                Label37.Text = CDbl(Label37.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        POBLACIONpco()
    End Sub
    ''sql statement kay POBLACION in pco
    Private Sub POBLACIONpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'POBLACION' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' POBLACION's total goes to Label41.
                Label41.Text = CDbl(Label41.Text) + num
            Else
                Label41.Text = CDbl(Label41.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANANTONIOpco()
    End Sub
    ''sql statement kay SAN ANTONIO in pco
    Private Sub SANANTONIOpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'SAN ANTONIO' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' SAN ANTONIO's total goes to Label45.
                Label45.Text = CDbl(Label45.Text) + num
            Else
                Label45.Text = CDbl(Label45.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANJOSEpco()
    End Sub
    ''sql statement kay SAN JOSE in pco
    Private Sub SANJOSEpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'SAN JOSE' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' SAN JOSE's total goes to Label49.
                Label49.Text = CDbl(Label49.Text) + num
            Else
                Label49.Text = CDbl(Label49.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANLUISpco()
    End Sub
    ''sql statement kay SAN LUIS in pco
    Private Sub SANLUISpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'SAN LUIS' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' SAN LUIS updates Label85, while the next step, SAN MIGUEL, uses Label53, so
                ' label numbers do not follow the order of the steps.
                Label85.Text = CDbl(Label85.Text) + num
            Else
                Label85.Text = CDbl(Label85.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANMIGUELpco()
    End Sub
    ''sql statement kay SAN MIGUEL in pco
    Private Sub SANMIGUELpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'SAN MIGUEL' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' SAN MIGUEL's total goes to Label53.
                Label53.Text = CDbl(Label53.Text) + num
            Else
                Label53.Text = CDbl(Label53.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANPEDROpco()
    End Sub
    ''sql statement kay SAN PEDRO in pco
    Private Sub SANPEDROpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'SAN PEDRO' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' SAN PEDRO's total goes to Label57.
                Label57.Text = CDbl(Label57.Text) + num
            Else
                Label57.Text = CDbl(Label57.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANTIAGOpco()
    End Sub
    ''sql statement kay SANTIAGO in pco
    Private Sub SANTIAGOpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'SANTIAGO' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' SANTIAGO's total goes to Label61.
                Label61.Text = CDbl(Label61.Text) + num
            Else
                Label61.Text = CDbl(Label61.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        STAFEpco()
    End Sub
    ''sql statement kay STA. FE in pco
    Private Sub STAFEpco()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            sSQL1 = "SELECT names FROM pco where barangay LIKE  'STA. FE' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            pagingDS2 = New DataSet
            dAdapter.Fill(pagingDS2, "pco_table")
            ' As the last pco step in the chain, STA. FE leaves its own rows in pagingDS2 and
            ' sRecord_Count when it succeeds.
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' STA. FE's total goes to Label65.
                Label65.Text = CDbl(Label65.Text) + num
            Else
                Label65.Text = CDbl(Label65.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        ' Ends the pco steps and hands control to the first bcc step.
        alvarbcc()
    End Sub
#End Region
#Region "BCC"
    ''sql statement kay ALVAR in bcc
    Private Sub alvarbcc()
        ' Unlike the other steps, this one lets the server do the counting with COUNT(*) and
        ' matches the barangay with = rather than LIKE.
        Dim strCmd As String = "SELECT COUNT(*) FROM bcc where barangay =  'ALVAR' "
        ' This step owns its connection. The Using blocks dispose db_conn and cmd at End Using,
        ' including after an exception is caught inside.
        Using db_conn As New MySqlConnection(connStrr)
            Using cmd As New MySqlCommand()
                With cmd
                    .Connection = db_conn
                    .CommandText = strCmd
                    .CommandType = CommandType.Text
                End With
                Try
                    ' The connection must be opened here because ExecuteScalar needs an open
                    ' connection, whereas the adapter-based steps leave that to Fill.
                    db_conn.Open()

                    ' COUNT(*) comes back as a 64-bit value and is read as one.
                    Dim iCount As Int64 = Convert.ToInt64(cmd.ExecuteScalar())
                    If CheckBox1.Checked = True Then
                        ' ALVAR's total goes to Label4. Example: Label4 shows "5" and COUNT(*)
                        ' returns 3, so it becomes 8 when ticked and 2 when cleared.
                        Label4.Text = CDbl(Label4.Text) + iCount
                    Else
                        Label4.Text = CDbl(Label4.Text) - iCount
                    End If
                    conn1.Close()
                Catch ex As Exception
                    ' Catching inside the Using still lets both Using blocks dispose their objects
                    ' before the next step is called.
                    MsgBox(ex.Message)
                End Try
            End Using
        End Using
        ' Runs after both Using blocks have ended, whatever the outcome of the query.
        CANINGAGbcc()
    End Sub
    ''sql statement kay CANINGAG in bcc
    Private Sub CANINGAGbcc()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            ' The bcc steps that use an adapter fill only sTable. They never touch pagingDS2 or
            ' sRecord_Count, so those fields still hold pco data after these run.
            sSQL1 = "SELECT names FROM bcc where barangay LIKE  'CANINGAG' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' CANINGAG's total goes to Label9.
                Label9.Text = CDbl(Label9.Text) + num
            Else
                Label9.Text = CDbl(Label9.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        BALANTEbcc()
    End Sub
    ''sql statement kay BALANTE in bcc
    Private Sub BALANTEbcc()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            ' The stored value matched here is 'D.L. BALANTE', prefix included.
            sSQL1 = "SELECT names FROM bcc where barangay LIKE  'D.L. BALANTE' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' D.L. BALANTE's total goes to Label13.
                Label13.Text = CDbl(Label13.Text) + num
            Else
                Label13.Text = CDbl(Label13.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        LAMIAWANbcc()
    End Sub
    ''sql statement kay LAMIAWAN in bcc
    Private Sub LAMIAWANbcc()
        Try
            Dim sSQL1 As String
            Dim dAdapter As MySqlDataAdapter
            Dim sTable As DataTable = New DataTable()
            Dim num As Double
            Dim data As Integer
            connsel.conns()
            ' LAMIAWAN follows the same adapter-and-count pattern as the other bcc steps.
            sSQL1 = "SELECT names FROM bcc where barangay LIKE  'LAMIAWAN' "
            dAdapter = New MySqlDataAdapter(sSQL1, conn1)
            dAdapter.Fill(sTable)
            data = (From row As DataRow In sTable
                    Let colA = Convert.ToString(row("names"))
                    Select colA).Count
            num = data
            If CheckBox1.Checked = True Then
                ' LAMIAWAN's total goes to Label17.
                Label17.Text = CDbl(Label17.Text) + num
            Else
                Label17.Text = CDbl(Label17.Text) - num
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        ' Hands control to the next bcc step once this one has finished or failed.
        MANORIGAObcc()
    End Sub
#End Region
End Class
