' Stand-in for the report viewer (Microsoft.Reporting.WinForms), which no package registry here
' serves. It has only the members the program calls. RefreshReport renders nothing of its own: for
' each DataSet the .rdlc declares, it shows the rows of the data source of that name in a read-only
' grid, with the report's parameter values above them.

Public Enum PageCountMode
    Estimate
    Actual
End Enum

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportParameter
    Public Sub New(name As String, value As String)
        Me.Name = name
        Me.Value = value
    End Sub
    Public Property Name As String
    Public Property Value As String
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    Public Property ReportEmbeddedResource As String
    Friend ReadOnly Values As New Dictionary(Of String, String)

    Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
        For Each p In parameters
            Values(p.Name) = p.Value
        Next
    End Sub
End Class

Public Class ReportViewer
    Inherits Panel
    Public ReadOnly Property LocalReport As New LocalReport
    Public Property PageCountMode As PageCountMode
    Public Property ShowExportButton As Boolean = True

    Public Sub New()
        AutoScroll = True
    End Sub

    ''' <summary>Shows the report's parameters, then one grid per DataSet of the .rdlc.</summary>
    Public Sub RefreshReport()
        Controls.Clear()
        Dim name = LocalReport.ReportEmbeddedResource
        Dim stream As IO.Stream = Nothing
        For Each a In {FindForm()?.GetType().Assembly, System.Reflection.Assembly.GetEntryAssembly()}
            If stream Is Nothing AndAlso a IsNot Nothing AndAlso name IsNot Nothing Then stream = a.GetManifestResourceStream(name)
        Next
        If stream Is Nothing Then
            AddText("An error occurred during local report processing." & vbCrLf & "The report definition for report '" & name & "' has not been specified")
            Return
        End If
        Dim rdl As New XmlDocument
        Using stream
            rdl.Load(stream)
        End Using
        Dim ns = rdl.DocumentElement.NamespaceURI
        For Each p As XmlElement In rdl.GetElementsByTagName("ReportParameter", ns)
            Dim value As String = Nothing
            LocalReport.Values.TryGetValue(p.GetAttribute("Name"), value)
            AddText(p.GetAttribute("Name") & ": " & value)
        Next
        For Each d As XmlElement In rdl.GetElementsByTagName("DataSet", ns)
            Dim source = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = d.GetAttribute("Name"))
            If source Is Nothing Then
                AddText("A data source instance has not been supplied for the data source '" & d.GetAttribute("Name") & "'.")
                Continue For
            End If
            AddText(source.Name)
            Add(New DataGridView With {.DataSource = source.Value, .ReadOnly = True, .AllowUserToAddRows = False, .Height = 200})
        Next
    End Sub

    Private Sub AddText(text As String)
        Add(New Label With {.Text = text, .AutoSize = True})
    End Sub

    ' Docked controls stack in reading order when each new one goes to the front.
    Private Sub Add(c As Control)
        c.Dock = DockStyle.Top
        Controls.Add(c)
        c.BringToFront()
    End Sub
End Class
