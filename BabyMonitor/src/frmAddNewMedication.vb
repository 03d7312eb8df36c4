' Opens a medicine record for editing: a new blank row when myMed is -1, otherwise the row with
' that ID loaded from tblMedicine. Save writes the bound edits back through daMedicine, and Cancel
' discards them.
Imports System.Data.OleDb


Public Class frmAddNewMedication
    ''' <summary>
    ''' Set before the form loads; -1 means add, any other value is the ID to load.
    ''' </summary>
    Public myMed As Integer

    Private Sub frmAddNewMedication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.ConnectionString = MyConnectionString
        If myMed = -1 Then
            Me.Validate()
            Dim m_bm1 As BindingManagerBase = Me.BindingContext(DsMedicine1, "tblMedicine")
            ' AddNew starts a blank bound row, and the defaults set next fill it.
            m_bm1.AddNew()
            Me.ucecomplete.Value = "No"
            Me.uceDate.Value = Now
        Else
            daMedicine.SelectCommand.CommandText = " SELECT * FROM tblMedicine WHERE ID= " & myMed
            daMedicine.Fill(DsMedicine1)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        Dim m_bm1 As BindingManagerBase = Me.BindingContext(DsMedicine1, "tblMedicine")
        ' Commits pending control edits into the row so Update sees them.
        m_bm1.EndCurrentEdit()
        daMedicine.Update(DsMedicine1)
        DsMedicine1.AcceptChanges()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Drops the new row or the edits that have not been saved.
        DsMedicine1.RejectChanges()
        Me.Close()
    End Sub
End Class
