''' <summary>
''' When the form loads, its OLE DB connection takes its connection string from MyConnectionString.
''' </summary>
Public Class frmDaily

    Private Sub frmDaily_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        OleDbConnection1.ConnectionString = MyConnectionString

    End Sub
End Class
