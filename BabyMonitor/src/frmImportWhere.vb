''' <summary>
''' Lets the user pick an album for an import and returns the choice through shared variables.
''' Loading and each committed selection refill the album combo from tblAlbum. Save stores the
''' chosen album ID in pub_Album and sets pub_ImportMedia before closing. The other close buttons
''' leave both unchanged.
''' </summary>
Public Class frmImportWhere

    Private Sub frmImportWhere_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set before UpdateAlbum fills the adapter.
        OleDbConnection1.ConnectionString = MyConnectionString
        UpdateAlbum(-1)
    End Sub

    ''' <summary>
    ''' A myID of -1 selects the first album; any other value selects the album with that ID.
    ''' </summary>
    Private Sub UpdateAlbum(ByVal myID As Integer)
        daAlbum.SelectCommand.CommandText = "SELECT * FROM tblAlbum"
        DsAlbum1.Clear()
        daAlbum.Fill(DsAlbum1)

        If DsAlbum1.Tables(0).Rows.Count = 0 Then
            MsgBox("Please create a new album to continue.")
            Exit Sub
        Else
            uceAlbum.Items.Clear()
            For i As Integer = 0 To DsAlbum1.Tables(0).Rows.Count - 1
                ' Each item holds the album ID as its value and the item column as its display
                ' text.
                uceAlbum.Items.Add(DsAlbum1.Tables(0).Rows(i)("ID"), DsAlbum1.Tables(0).Rows(i)("item"))
            Next
            If myID = -1 Then
                uceAlbum.SelectedIndex = 0
            Else
                uceAlbum.Value = myID
            End If
            UpdateAlbumDetails()
        End If


    End Sub
    Private Sub UpdateAlbumDetails()
        DsAlbum1.Clear()
        ' The dataset is left holding only the selected album's row.
        daAlbum.SelectCommand.CommandText = "SELECT * FROM tblAlbum WHERE ID=" & CInt(uceAlbum.Value)
        daAlbum.Fill(DsAlbum1)
    End Sub
    Private Sub lblNewAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If uceAlbum.Items.Count = 0 Then
            MsgBox("Please add a new album to continue")
            Exit Sub
        End If
        ' Setting pub_ImportMedia only here marks that the user confirmed rather than just closed
        ' the form.
        pub_Album = uceAlbum.Value
        pub_ImportMedia = True
        Me.Close()
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pub_Album = -1
        Me.Close()
    End Sub

    Private Sub uceAlbum_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceAlbum.SelectionChangeCommitted
        UpdateAlbum(uceAlbum.Value)
    End Sub

    Private Sub btnNewAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewAlbum.Click
        Dim myForm As New frmAlbum


        myForm.NewEntry = -1
        myForm.ShowDialog()

        ' Passing -1 selects the first album in the list, not necessarily the one just created.
        UpdateAlbum(-1)


    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        Me.Close()
    End Sub

    Private Sub UltraButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Close()
    End Sub
End Class
