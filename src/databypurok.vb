' Shows the puroks of a barangay chosen from the purok table as grid rows, with counts for each
' purok in numbered labels tN, rN, remN and pN (N from 1 to 18) in Panel1, where label N belongs
' to grid row N-1. Load fills the barangay list. Picking a barangay or clicking Button1 refills
' the grid, zeroes every numbered label, runs fillistT1full and fillistR1full, then either the
' leader chain (CheckBox1 checked) or remm1 directly. The leader chain adds or subtracts leader
' counts on the rN labels, and remm1 turns tN and rN into remaining, percentages and totals. Load,
' the selection handler and r1hhl each open their own connection from connStrr.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class databypurok
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' purokLabels finds the t, r, rem and p labels by name inside Panel1, so each must keep its
    ''' name and sit directly in Panel1, or the lookup gives Nothing and setting its Text throws.
    ''' </summary>
    Friend WithEvents t1 As System.Windows.Forms.Label
    Friend WithEvents r1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rem1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rem2 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.Label
    Friend WithEvents r2 As System.Windows.Forms.Label
    Friend WithEvents rem3 As System.Windows.Forms.Label
    Friend WithEvents t3 As System.Windows.Forms.Label
    Friend WithEvents r3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents rem4 As System.Windows.Forms.Label
    Friend WithEvents t4 As System.Windows.Forms.Label
    Friend WithEvents r4 As System.Windows.Forms.Label
    Friend WithEvents rem5 As System.Windows.Forms.Label
    Friend WithEvents t5 As System.Windows.Forms.Label
    Friend WithEvents r5 As System.Windows.Forms.Label
    Friend WithEvents rem6 As System.Windows.Forms.Label
    Friend WithEvents t6 As System.Windows.Forms.Label
    Friend WithEvents r6 As System.Windows.Forms.Label
    Friend WithEvents rem7 As System.Windows.Forms.Label
    Friend WithEvents t7 As System.Windows.Forms.Label
    Friend WithEvents r7 As System.Windows.Forms.Label
    Friend WithEvents rem8 As System.Windows.Forms.Label
    Friend WithEvents t8 As System.Windows.Forms.Label
    Friend WithEvents r8 As System.Windows.Forms.Label
    Friend WithEvents rem9 As System.Windows.Forms.Label
    Friend WithEvents t9 As System.Windows.Forms.Label
    Friend WithEvents r9 As System.Windows.Forms.Label
    Friend WithEvents rem10 As System.Windows.Forms.Label
    Friend WithEvents t10 As System.Windows.Forms.Label
    Friend WithEvents r10 As System.Windows.Forms.Label
    Friend WithEvents rem11 As System.Windows.Forms.Label
    Friend WithEvents t11 As System.Windows.Forms.Label
    Friend WithEvents r11 As System.Windows.Forms.Label
    Friend WithEvents rem12 As System.Windows.Forms.Label
    Friend WithEvents t12 As System.Windows.Forms.Label
    Friend WithEvents r12 As System.Windows.Forms.Label
    Friend WithEvents rem14 As System.Windows.Forms.Label
    Friend WithEvents t14 As System.Windows.Forms.Label
    Friend WithEvents r14 As System.Windows.Forms.Label
    Friend WithEvents rem15 As System.Windows.Forms.Label
    Friend WithEvents t15 As System.Windows.Forms.Label
    Friend WithEvents r15 As System.Windows.Forms.Label
    Friend WithEvents rem16 As System.Windows.Forms.Label
    Friend WithEvents t16 As System.Windows.Forms.Label
    Friend WithEvents r16 As System.Windows.Forms.Label
    Friend WithEvents rem17 As System.Windows.Forms.Label
    Friend WithEvents t17 As System.Windows.Forms.Label
    Friend WithEvents r17 As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Label
    Friend WithEvents p17 As System.Windows.Forms.Label
    Friend WithEvents p16 As System.Windows.Forms.Label
    Friend WithEvents p15 As System.Windows.Forms.Label
    Friend WithEvents p14 As System.Windows.Forms.Label
    Friend WithEvents p12 As System.Windows.Forms.Label
    Friend WithEvents p11 As System.Windows.Forms.Label
    Friend WithEvents p10 As System.Windows.Forms.Label
    Friend WithEvents p9 As System.Windows.Forms.Label
    Friend WithEvents p8 As System.Windows.Forms.Label
    Friend WithEvents p7 As System.Windows.Forms.Label
    Friend WithEvents p6 As System.Windows.Forms.Label
    Friend WithEvents p5 As System.Windows.Forms.Label
    Friend WithEvents p4 As System.Windows.Forms.Label
    Friend WithEvents p3 As System.Windows.Forms.Label
    Friend WithEvents rem13 As System.Windows.Forms.Label
    Friend WithEvents t13 As System.Windows.Forms.Label
    Friend WithEvents p13 As System.Windows.Forms.Label
    Friend WithEvents r13 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents barangay As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents rem18 As System.Windows.Forms.Label
    Friend WithEvents t18 As System.Windows.Forms.Label
    Friend WithEvents p18 As System.Windows.Forms.Label
    Friend WithEvents r18 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label

    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Private scrollVal As Integer
    Dim pagingAdapter As New MySqlDataAdapter()
    Dim pagingDS As New DataSet()
    Dim pagingDS2 As New DataSet()
    Dim sRecord_Count As Integer
    Dim cmd As New MySqlCommand()
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' Each query below passes this string, so its adapter or connection opens and closes its own
    ''' connection.
    ''' </summary>
    Private connStrr As String = My.Settings.caragavotersdbConnectionString
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose runs in Finally, so it happens even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>The barangays of the purok table, each once.</summary>
    Private Sub databypurok_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim table As New DataTable
        Call New MySqlDataAdapter("SELECT barangay FROM purok ORDER BY barangay ASC", connStrr).Fill(table)
        ' Binding a non-empty list selects its first barangay, which raises SelectedIndexChanged
        ' and so fills the grid for that barangay at load.
        barangay.DataSource = (From row In table Select row.Field(Of String)(0)).Distinct.ToList()
    End Sub

    ''' <summary>
    ''' Lists the chosen barangay's puroks, one a grid row, and counts each row's voters (tN) and
    ''' entered members (rN) afresh, with the leaders while CheckBox1 is checked.
    ''' </summary>
    Private Sub barangay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles barangay.SelectedIndexChanged, Button1.Click
        Dim table As New DataTable
        Dim adapter As New MySqlDataAdapter("SELECT purok FROM purok where barangay = @barangay ORDER BY purok ASC", connStrr)
        ' The combo box text is passed as a parameter, not spliced into the SQL.
        adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
        adapter.Fill(table)
        DataGridView1.DataSource = table
        ' Zeroing is needed because r1hhl adds onto the rN texts and remm1 sums all 18 labels, so
        ' values left from the last barangay would otherwise carry over into rows that this
        ' barangay lacks.
        For Each l In purokLabels("t").Concat(purokLabels("r")).Concat(purokLabels("rem")).Concat(purokLabels("p"))
            l.Text = "0"
        Next
        ' The labels are reset before these calls, and the leader step below adds onto whatever rN
        ' holds after them.
        fillistT1full()
        fillistR1full()
        'the leaders chain ends with remm1
        If CheckBox1.Checked Then CheckBox1_CheckedChanged(sender, e) Else remm1()
    End Sub

    Private Function purokLabels(prefix As String) As Label()
        ' For prefix "rem" this returns rem1 to rem18 in order, so index 0 is rem1 and pairs with
        ' grid row 0.
        Return Enumerable.Range(1, 18).Select(Function(i) CType(Panel1.Controls(prefix & i), Label)).ToArray()
    End Function

    ''' <summary>
    ''' Remaining (tN - rN) and percentage of each purok row listed, as databybrgy computes them;
    ''' the totals: voters Label92, entered Label90, percentage Label91, remaining Label93.
    ''' </summary>
    Private Sub remm1()
        Dim t = purokLabels("t"), r = purokLabels("r"), rm = purokLabels("rem"), p = purokLabels("p")
        ' The loop stops at the listed rows or at 18 labels, whichever is smaller. With 5 puroks
        ' only i = 0 to 4 are computed, and labels 6 to 18 keep the "0" from the reset.
        For i = 0 To Math.Min(DataGridView1.RowCount, 18) - 1
            ' VB converts both label texts to numbers here, so "250" - "87" gives 163.
            rm(i).Text = t(i).Text - r(i).Text
            ' Val reads the number in each text, and Floor drops the fraction: 87 / 250 * 100 =
            ' 34.8 shows as "34%".
            p(i).Text = Math.Floor(Val(r(i).Text) / Val(t(i).Text) * 100) & "%"
        Next
        ' All 18 labels are summed, not only the listed rows; unlisted ones add 0 because the
        ' selection handler zeroed them.
        Label92.Text = t.Sum(Function(x) Val(x.Text))
        Label90.Text = r.Sum(Function(x) Val(x.Text))
        Label93.Text = Label92.Text - Label90.Text
        ' Same rounding as the rows: 870 entered of 2500 voters gives 34.8, shown as "34%".
        Label91.Text = Math.Floor(Val(Label90.Text) / Val(Label92.Text) * 100) & "%"
    End Sub

    ''' <summary>Adds (checked) or takes off (unchecked) the PCC, BCC and LANSANIA leaders of each row.</summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' This also runs when the user toggles the box, so each toggle adds or removes the leader
        ' counts on the current rows. r1hhl is called last and continues into r12hhl.
        alvarpco()
        r1bcc()
        r1hhl()
    End Sub

    ''' <summary>The LANSANIA count of rows 1 to 11, which the r12hhl chain leaves out; then r12hhl.</summary>
    Private Sub r1hhl()
        Dim r = purokLabels("r")
        ' Only the first 11 rows are handled here, fewer if the grid has fewer rows.
        For i = 0 To Math.Min(DataGridView1.RowCount, 11) - 1
            ' A new connection is opened for each row, and Using closes it even when the query
            ' throws.
            Using conn As New MySqlConnection(connStrr), comm As New MySqlCommand("SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay", conn)
                ' Convert.ToString turns an empty cell value into an empty string, so the query
                ' then matches purok = ''.
                comm.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                comm.Parameters.AddWithValue("@barangay", barangay.Text)
                conn.Open()
                ' With a string and a number, += adds numerically: "40" plus a count of 3 gives 43
                ' when checked, and 37 when unchecked. Convert.ToInt16 throws OverflowException
                ' for counts above 32767.
                r(i).Text += If(CheckBox1.Checked, 1, -1) * Convert.ToInt16(comm.ExecuteScalar())
            End Using
        Next
        ' r12hhl is called once after the loop, even when the grid has fewer than 12 rows.
        r12hhl()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' PrintToPreview shows the form in a preview window instead of sending it straight to a
        ' printer.
        PrintForm1.PrintAction = PrintAction.PrintToPreview
        PrintForm1.Print()
    End Sub
End Class
