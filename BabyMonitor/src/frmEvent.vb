''' <summary>
''' Edits one gift event record through data-bound controls. The caller sets myEvent before showing
''' the form: -1 adds a new blank row dated now, and any other value loads the row with that ID.
''' Save writes the bound row back through daEvent; Cancel closes without saving.
''' </summary>
Public Class frmEvent


    Public myEvent As Integer

    Private Sub frmEvent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.ConnectionString = MyConnectionString
        If myEvent = -1 Then
            Validate()
            Dim bm As BindingManagerBase = BindingContext(DsGiftEvent1, "tblGiftEvent")
            bm.AddNew()
            uccDate.Value = Now
        Else
            daEvent.SelectCommand.CommandText = "SELECT * FROM(tblGiftEvent) WHERE ID=" & myEvent
            daEvent.Fill(DsGiftEvent1)
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Validate()
        Dim bm As BindingManagerBase = BindingContext(DsGiftEvent1, "tblGiftEvent")
        ' Pushes the values still pending in the bound controls into the row, so Update sees the
        ' last edit.
        bm.EndCurrentEdit()
        daEvent.Update(DsGiftEvent1)
        DsGiftEvent1.AcceptChanges()
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
