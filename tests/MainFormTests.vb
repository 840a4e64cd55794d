''' <summary>
''' Shows the form so its Load handler fills the label, then checks that the text equals the stored
''' setting and names the CreditCards catalog.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub ShowsTheCreditCardsConnectionStringFromMySettings()
        Using form As New MainForm()
            form.Show()
            Assert.Equal(Settings.Default.CreditCardsConnectionString, form.ConnectionLabel.Text)
            Assert.Contains("Initial Catalog=CreditCards", form.ConnectionLabel.Text)
        End Using
    End Sub
End Class
