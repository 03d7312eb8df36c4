' Edits one immunisation row. On load, the connection takes the runtime connection string, and
' NewEntry picks the mode: -1 queries ID -1 and adds a new bound row, while any other value fills
' the row with that ID. Save pushes the bound controls' edits into the dataset and writes them
' through the adapter, and Cancel discards them; both then close the form.
Imports Infragistics.Win

Public Class frmImmunisations
    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown.
    ''' </summary>
    Public NewEntry As Integer

    Private Sub frmImmunisations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' *************************************************************
        ' Set the connection to db on run time.
        ' *************************************************************

        OleDbConnection1.ConnectionString = MyConnectionString

        ' *************************************************************
        ' Check toolbar status and perform query.
        ' *************************************************************

        If NewEntry = -1 Then

            daImmunisation.SelectCommand.CommandText = "SELECT * FROM(tblImmunisation) " & _
                    "WHERE ID=-1"

            daImmunisation.Fill(DsImmunisation1)

            Dim m As BindingManagerBase
            m = Me.BindingContext.Item(DsImmunisation1, "tblImmunisation")

            ' Appends a blank row that the bound controls now edit.
            m.AddNew()

        Else

            daImmunisation.SelectCommand.CommandText = "SELECT * FROM(tblImmunisation) " & _
                    "WHERE ID=" & NewEntry

            daImmunisation.Fill(DsImmunisation1)

        End If

        txtAgeDue.Focus()
        txtAgeDue.Select()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' *************************************************************
        ' Save the record 
        ' *************************************************************

        Me.Validate()

        Dim m As BindingManagerBase
        m = Me.BindingContext.Item(DsImmunisation1, "tblImmunisation")
        ' Commits the value still held in the focused control to the row, so Update sees the last
        ' edit.
        m.EndCurrentEdit()

        daImmunisation.Update(DsImmunisation1)

        DsImmunisation1.AcceptChanges()

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' *************************************************************
        ' Cancel the record 
        ' *************************************************************

        DsImmunisation1.RejectChanges()

        Me.Close()

    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        ' Closes without calling RejectChanges, unlike btnCancel.
        Me.Close()
    End Sub
End Class
