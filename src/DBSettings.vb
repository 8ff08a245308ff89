''' <summary>
''' Form whose button saves application settings, then closes the form.
''' </summary>
Public Class DBSettings
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Saves before closing so changed settings are persisted.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
