' Lets the user browse, add, edit and delete measurement rows (date, length, weight, head) in a
' grid bound to a dataset that an OleDb data adapter fills and updates. The grid opens in
' select-only mode. New and Edit switch the grid to edit mode and show only Save and Cancel. Save
' writes pending changes and reloads, while Cancel discards them. Both then restore the browse
' buttons and select-only mode. Delete writes its removal at once, after confirmation.
Imports System.Data.OleDb
Public Class frmMeasure
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts a row stamped with the current time and zero sizes; it stays pending until Save or
    ''' Cancel.
    ''' </summary>
    Private Sub btnNewCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCont.Click
        ugMeasure.Rows.Band.AddNew()
        ugMeasure.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        ugMeasure.ActiveCell = ugMeasure.ActiveRow.Cells("date_of_measure")
        ugMeasure.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
        ugMeasure.ActiveRow.Cells("date_of_measure").Value = Now
        ugMeasure.ActiveRow.Cells("length").Value = 0
        ugMeasure.ActiveRow.Cells("weight").Value = 0
        ugMeasure.ActiveRow.Cells("head").Value = 0
        UnlockControls()
    End Sub

    Private Sub frmMeasure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set before the first Fill opens the connection.
        OleDbConnection1.ConnectionString = MyConnectionString
        daMeasure.Fill(DsMeasure1)
        ugMeasure.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
    End Sub
    Private Sub FillMeasureData()
        DsMeasure1.Clear()
        daMeasure.Fill(DsMeasure1)
    End Sub
    Private Sub UnlockControls()
        btnSave.Visible = True
        btnCancel.Visible = True
        btnDelCont.Visible = False
        btnEditCont.Visible = False
        btnNewCont.Visible = False
    End Sub
    Private Sub LockControls()
        btnSave.Visible = False
        btnCancel.Visible = False
        btnDelCont.Visible = True
        btnEditCont.Visible = True
        btnNewCont.Visible = True
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        Dim bndMsr As BindingManagerBase
        bndMsr = Me.BindingContext(DsMeasure1, "tblMeasure")
        ' Pushes the grid's in-progress cell edit into the dataset row; without it the last typed
        ' value would miss the Update.
        bndMsr.EndCurrentEdit()
        daMeasure.Update(DsMeasure1)
        DsMeasure1.AcceptChanges()
        ' Reloading picks up any values the database assigned on insert.
        FillMeasureData()
        LockControls()
        ugMeasure.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Drops the added row or the edits made since the last AcceptChanges.
        DsMeasure1.RejectChanges()
        ugMeasure.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        LockControls()
    End Sub

    Private Sub btnDelCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelCont.Click
        If MessageBox.Show(Me, "Are you sure you wish to delete this measure?", "Warning", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dim bndMsr As BindingManagerBase
            bndMsr = Me.BindingContext(DsMeasure1, "tblMeasure")
            ' Position is -1 when the table has no rows.
            If bndMsr.Position < 0 Then Exit Sub
            bndMsr.RemoveAt(bndMsr.Position)
            ' Deletion is saved immediately, unlike new or edited rows, which wait for Save.
            daMeasure.Update(DsMeasure1)
            DsMeasure1.AcceptChanges()
        End If
    End Sub

    Private Sub btnEditCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCont.Click
        ' Editing needs a selected row; without one the buttons stay unchanged.
        If ugMeasure.ActiveRow Is Nothing Then Exit Sub
        UnlockControls()
        ugMeasure.ActiveCell = ugMeasure.ActiveRow.Cells("length")
        ugMeasure.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        ugMeasure.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        Me.Close()
    End Sub
End Class
