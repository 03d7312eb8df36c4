''' <summary>
''' Shows medical history records in a grid bound to a dataset that a data adapter fills, and lets
''' the user add, edit or delete entries. Adding and editing open a separate dialog and then reload
''' the whole dataset. Deleting happens in the grid and is written back through the adapter. The
''' connection string is set on load before the first fill.
''' </summary>
Public Class frmMedicalHistory

  Private Sub frmMedicalHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    OleDbConnection1.ConnectionString = MyConnectionString
    DsMedical1.Clear()
    daMedical.Fill(DsMedical1)
  End Sub

  Private Sub GetMedicalHistory()
    DsMedical1.Clear()
    daMedical.Fill(DsMedical1)
  End Sub

  Private Sub UltraGrid1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugMedical.InitializeRow
    ' These cells get fixed captions for every row, not values from the database.
    e.Row.Cells("lblSummary").Value = "Summary"
    e.Row.Cells("lblPlace").Value = "Where"
    e.Row.Cells("lblComments").Value = "Comments"
    e.Row.Cells("lblMeds").Value = "Medications"
    e.Row.Cells("lblFollowups").Value = "Follow up"
  End Sub

  Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
    Dim myForm As frmAddMedical = New frmAddMedical
    ' A new record passes -1, while editing passes the active row's ID.
    myForm.NewEntry = -1
    myForm.ShowDialog()
    myForm.Dispose()
    ' Clearing before filling stops reloaded rows from merging with stale ones.
    DsMedical1.Clear()
    daMedical.Fill(DsMedical1)
  End Sub

  Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
    Me.Close()
  End Sub

  Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
    If ugMedical.Rows.Count = 0 Then
      Exit Sub
    End If

    If ugMedical.ActiveRow Is Nothing Then Exit Sub
    ugMedical.ActiveRow.Delete()
    ugMedical.Update()

    Try
      Validate()
      Dim currencyManager1 As BindingManagerBase = BindingContext(DsMedical1, "tblMedical")
      ' Commits any pending binding edit so the adapter sees the deleted row.
      currencyManager1.EndCurrentEdit()
      daMedical.Update(DsMedical1.Tables("tblMedical"))
      DsMedical1.AcceptChanges()
      ' Reloads from the database once the delete has been saved and accepted.
      GetMedicalHistory()
    Catch ex As Exception
      MsgBox(ex.ToString)
    End Try

  End Sub

  Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
    If ugMedical.ActiveRow Is Nothing Then Exit Sub
    Dim myForm As frmAddMedical = New frmAddMedical
    myForm.NewEntry = ugMedical.ActiveRow.Cells("ID").Value
    myForm.ShowDialog()
    DsMedical1.Clear()
    daMedical.Fill(DsMedical1)
  End Sub
End Class
