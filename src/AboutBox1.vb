''' <summary>
''' Fills the about window's caption, labels and description box from the application's assembly
''' information as it loads, and closes the window when its OK button is clicked.
''' </summary>
Public Class AboutBox1
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Informazioni su " & My.Application.Info.Title
        Label1.Text = My.Application.Info.Title
        Label2.Text = "Versione " & My.Application.Info.Version.ToString
        Label3.Text = My.Application.Info.Copyright
        Label4.Text = My.Application.Info.CompanyName
        TextBox1.Text = My.Application.Info.Description
    End Sub
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
