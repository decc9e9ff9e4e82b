''' <summary>
''' Shows printduplicatedmasterlist.rdlc; its "masterlist" data source reads full_dataBindingSource.
''' </summary>
Public Class printduplicatedmaster

    Private Sub printdetails_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
