''' <summary>
''' When the window loads, it fills its title, product label and version label from the
''' application's assembly info. The OK button closes it.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = "About " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString()

    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click

        Me.Close()

    End Sub

End Class
