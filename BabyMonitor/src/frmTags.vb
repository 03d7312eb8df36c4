Public Class frmTags

  Private Sub frmTags_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Replaces the designer's connection string; this must run before FillTags, or the fill uses
    ' the fixed path.
    OleDbConnection1.ConnectionString = mlPublic1.MyConnectionString
    FillTags()
  End Sub

  Private Sub FillTags()
    Me.daTag.Fill(Me.DsTag1)
  End Sub

  Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
    Me.UltraGrid1.DisplayLayout.Bands(0).AddNew()
    ' AddNew makes the new row the active one.
    Me.UltraGrid1.ActiveCell = Me.UltraGrid1.ActiveRow.Cells("tag")
    Me.UltraGrid1.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, True, True)
  End Sub

  Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
    Me.Validate()
    ' Ending the current edit first puts a row still being typed into the dataset, so Update sends
    ' it.
    Dim bmManager As BindingManagerBase = Me.BindingContext(Me.DsTag1, "tblTag")
    ' End any edit mode
    bmManager.EndCurrentEdit()
    ' Commit changes to the database
    Me.daTag.Update(Me.DsTag1)
    Me.DsTag1.AcceptChanges()
  End Sub

  'cancel any changes
  Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
    Me.DsTag1.RejectChanges()
  End Sub

  'return to the gallery with a selected tag
  Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
    Dim i As Int32
    Dim tagIn As String
    tagIn = ""
    For i = 0 To Me.UltraGrid1.Rows.Count - 1
      ' Ticked tags are joined with a comma, so "cat" and "dog" give "cat,dog".
      If Me.UltraGrid1.Rows(i).Cells("Select").Value = True Then
        If tagIn <> "" Then tagIn = tagIn & ","
        tagIn = tagIn & Me.UltraGrid1.Rows(i).Cells("tag").Value
      End If
    Next
    frmGallery.myTag = tagIn
    Me.Close()
  End Sub
End Class
