''' <summary>
''' Closes the about window when its close button is clicked.
''' </summary>
Public Class Aboutus

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
