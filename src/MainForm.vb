''' <summary>
''' When the form loads, its label shows the CreditCardsConnectionString value from application
''' settings.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ConnectionLabel.Text = My.Settings.CreditCardsConnectionString
    End Sub
End Class
