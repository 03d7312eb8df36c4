' The start: Form1 opens on its home page with the tblMyDetails row.
Imports BabyMonitor

Public Class StartTests

    <Fact>
    Public Sub Form1OpensOnTheHomePageShowingTheChildsDetails()
        FreshDatabase()
        ' The UPDATE has no WHERE clause, so every row of tblMyDetails gets these values.
        Execute("UPDATE tblMyDetails SET forename = 'Ada', surname = 'Lovelace', sex = 'Female', hospital_born = 'Royal Infirmary'")
        Using f As New Form1
            f.Show()
            Assert.True(f.UltraTabControl1.Tabs("mydetails").Selected)
            ' Forename and surname are joined into the sentence, and sex 'Female' reads as
            ' daughter.
            Assert.Equal("My name is Ada Lovelace and I am your daughter.", f.lblName.Text)
            Assert.Contains("in the Royal Infirmary.", f.lblWhenBorn.Text)
        End Using
    End Sub

End Class
