Public Module mlPublic1

    'Connection string for Default.mdb in the program folder; Form1_Load sets it and every form reads it.
    Public MyConnectionString As String

    'The program folder, set by Form1_Load.
    Public myAppPath As String

    'The album chosen in frmImportWhere for imported media (-1 for none).
    Public pub_Album As Integer = -1

    'True once frmImportWhere has confirmed an album to import into.
    Public pub_ImportMedia As Boolean

End Module
