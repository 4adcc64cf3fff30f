Public Class Startup

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        Me.Close()

    End Sub

    ' The screen is meant for the first use only, so closing it clears FirstUsage for good.
    Private Sub Startup_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        My.Settings.FirstUsage = False
        My.Settings.Save()

    End Sub

End Class
