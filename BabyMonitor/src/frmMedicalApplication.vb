''' <summary>
''' Declares a public class whose body here defines no members, fields or behavior.
''' </summary>
Public Class frmMedicalApplication

End Class
