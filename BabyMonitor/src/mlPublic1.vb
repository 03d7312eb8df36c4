Public Module mlPublic1

    'Connection string for Default.mdb in the program folder; Form1_Load sets it and every form reads it.
    Public MyConnectionString As String

    'The program folder, set by Form1_Load.
    Public myAppPath As String

    'The album chosen in frmImportWhere for imported media (-1 for none).
    Public pub_Album As Integer = -1

    'True once frmImportWhere has confirmed an album to import into.
    Public pub_ImportMedia As Boolean

    'Empties a picture box and disposes its image, which Image.FromFile keeps locked until then.
    Public Sub ClearPicture(ByVal box As PictureBox)
        Dim oldPic As Image = box.Image
        box.Image = Nothing
        If oldPic IsNot Nothing Then oldPic.Dispose()
    End Sub

End Module
