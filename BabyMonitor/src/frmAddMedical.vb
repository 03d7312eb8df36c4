' Edits one medical record bound to DsMedical1: on load, NewEntry of -1 adds a blank row dated
' now, any other value loads the row with that ID, and Save writes changes through daMedical.
Imports System.Data.OleDb
Public Class frmAddMedical

    Public NewEntry As Integer

    Private Sub frmAddMedical_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.ConnectionString = MyConnectionString
        ' -1 marks a new record; otherwise NewEntry is treated as an existing ID.
        If NewEntry = -1 Then
            Me.Validate()
            Dim BindingAuthor As BindingManagerBase = Me.BindingContext(DsMedical1, "tblMedical")
            BindingAuthor.AddNew()
            uccDate.Value = Now()
        Else
            daMedical.SelectCommand.CommandText = "SELECT * FROM (tblMedical) WHERE ID=" & NewEntry
            daMedical.Fill(DsMedical1)
        End If
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        Dim BindingAuthor As BindingManagerBase = Me.BindingContext(DsMedical1, "tblMedical")
        ' Commits pending control values into the row so Update sees them.
        BindingAuthor.EndCurrentEdit()
        daMedical.Update(DsMedical1)
        DsMedical1.AcceptChanges()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
