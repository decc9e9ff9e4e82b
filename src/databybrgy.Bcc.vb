' Counts the rows stored in the bcc table for each of thirteen barangay names and folds each count
' into that barangay's total label on the form. A count is added when CheckBox1 is checked and
' subtracted when it is not. Every method follows the same steps: obtain the shared connection
' conn1 through connsel.conns(), fill a fresh DataTable with the matching names, count its rows,
' adjust one label, then close and dispose conn1. The methods form a fixed chain in which each
' calls the next after its Try block, so one call to MANORIGAObcc walks from MANORIGAO through
' STA. FE in order and then hands off to alvarhhl. An error in one barangay is reported in a
' message box and the chain still moves on.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Partial Public Class databybrgy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First link of the chain. It adds or removes the MANORIGAO row count on Label21, then calls
    ''' MERCEDESbcc whether or not this step failed.
    ''' </summary>
    Private Sub MANORIGAObcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            ' Called at the start of every method because each method closes and disposes conn1 at
            ' its end, so the next method cannot reuse the connection as it was left.
            connsel.conns()
            ' The pattern has no % or _ wildcards, so LIKE only matches barangay values equal to
            ' 'MANORIGAO' under the column's collation.
            query = "SELECT names FROM bcc where barangay LIKE  'MANORIGAO' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            ' The projection reads the first column but does not filter, so the count equals the
            ' number of rows returned, including rows whose names value is null. For example, 7
            ' matching rows give totalcase = 7.
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            ' Widened to Double so it can be combined with the label text in the arithmetic below.
            a = totalcase

            ' The checkbox decides the direction. If Label21 shows "12" and there are 4 matching
            ' rows, checking gives "16" while unchecking gives "8". Toggling off after on restores
            ' the earlier figure only if the bcc data has not changed in between.
            If CheckBox1.Checked = True Then
                ' VB converts the label text to Double before adding and writes the sum back as
                ' text. Text that cannot be converted raises an exception, which the Catch below
                ' reports, and the label keeps its old value.
                Label21.Text += a
            Else
                Label21.Text -= a
            End If
            ' Reached only when the query, count and label update all succeed. The connection is
            ' released here, and the next method starts with its own call to connsel.conns().
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            ' Shows the error text. Execution then leaves the Try block and still continues down
            ' the chain.
            MsgBox(ex.Message)
        Finally

        End Try
        ' Placed after End Try so the next barangay runs even when this one failed. The call
        ' nests, so the whole chain completes before MANORIGAObcc returns.
        MERCEDESbcc()
    End Sub
    ''' <summary>
    ''' Same steps for MERCEDES, applied to Label25.
    ''' </summary>
    Private Sub MERCEDESbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'MERCEDES' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                ' Label25 gets the same add-or-subtract treatment, so it must already hold numeric
                ' text.
                Label25.Text += a
            Else
                Label25.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        PALMAGILbcc()
    End Sub
    ''' <summary>
    ''' Same steps for PALMA GIL, applied to Label29.
    ''' </summary>
    Private Sub PALMAGILbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            ' The literal includes the inner space, so a stored value written without it, or with
            ' a different number of spaces, is not counted.
            query = "SELECT names FROM bcc where barangay LIKE  'PALMA GIL' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label29.Text += a
            Else
                Label29.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        PICHONbcc()
    End Sub
    ''' <summary>
    ''' Same steps for PICHON, applied to Label33.
    ''' </summary>
    Private Sub PICHONbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'PICHON' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label33.Text += a
            Else
                Label33.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SOBRECAREYbcc()
    End Sub

    ''' <summary>
    ''' Same steps for P.M. SOBRECAREY, applied to Label37.
    ''' </summary>
    Private Sub SOBRECAREYbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            ' Periods carry no special meaning in a LIKE pattern, so the dots and spacing must
            ' appear in the stored value exactly as written.
            query = "SELECT names FROM bcc where barangay LIKE  'P.M. SOBRECAREY' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label37.Text += a
            Else
                Label37.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        POBLACIONbcc()
    End Sub
    ''' <summary>
    ''' Same steps for POBLACION, applied to Label41.
    ''' </summary>
    Private Sub POBLACIONbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'POBLACION' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label41.Text += a
            Else
                Label41.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANANTONIObcc()
    End Sub
    ''' <summary>
    ''' Same steps for SAN ANTONIO, applied to Label45.
    ''' </summary>
    Private Sub SANANTONIObcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'SAN ANTONIO' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label45.Text += a
            Else
                Label45.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANJOSEbcc()
    End Sub
    ''' <summary>
    ''' Same steps for SAN JOSE, applied to Label49.
    ''' </summary>
    Private Sub SANJOSEbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'SAN JOSE' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label49.Text += a
            Else
                Label49.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANLUISbcc()
    End Sub
    ''' <summary>
    ''' SAN LUIS writes to Label85 rather than the next label in the step-of-four sequence its
    ''' neighbours use (21, 25, 29 and so on). Any rearrangement of the form's labels must keep this
    ''' pairing.
    ''' </summary>
    Private Sub SANLUISbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'SAN LUIS' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label85.Text += a
            Else
                Label85.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANMIGUELbcc()
    End Sub
    ''' <summary>
    ''' Same steps for SAN MIGUEL, applied to Label53. The sequence picks up from Label49 as if SAN
    ''' LUIS had taken no label.
    ''' </summary>
    Private Sub SANMIGUELbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'SAN MIGUEL' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label53.Text += a
            Else
                Label53.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANPEDRObcc()
    End Sub
    ''' <summary>
    ''' Same steps for SAN PEDRO, applied to Label57.
    ''' </summary>
    Private Sub SANPEDRObcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'SAN PEDRO' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label57.Text += a
            Else
                Label57.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        SANTIAGObcc()
    End Sub
    ''' <summary>
    ''' Same steps for SANTIAGO, applied to Label61. Without wildcards, the pattern does not match
    ''' the separate SAN barangays handled above.
    ''' </summary>
    Private Sub SANTIAGObcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            query = "SELECT names FROM bcc where barangay LIKE  'SANTIAGO' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label61.Text += a
            Else
                Label61.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        STAFEbcc()
    End Sub
    ''' <summary>
    ''' Last barangay in the chain: STA. FE, applied to Label65.
    ''' </summary>
    Private Sub STAFEbcc()
        Try
            Dim snewtable As New DataTable
            Dim query As String
            Dim adscoms As MySqlDataAdapter
            Dim a As Double
            Dim totalcase As Integer

            connsel.conns()
            ' As with P.M. SOBRECAREY, the abbreviation's period and space must match the stored
            ' value exactly.
            query = "SELECT names FROM bcc where barangay LIKE  'STA. FE' "
            adscoms = New MySqlDataAdapter(query, conn1)
            adscoms.Fill(snewtable)
            totalcase = snewtable.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Count()
            a = totalcase

            If CheckBox1.Checked = True Then
                Label65.Text += a
            Else
                Label65.Text -= a
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
        ' Leaves this chain for alvarhhl, which runs after the STA. FE step whether or not that
        ' step succeeded.
        alvarhhl()
    End Sub
End Class
