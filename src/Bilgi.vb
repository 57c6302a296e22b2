''' <summary>
''' A dialog form whose only button handler closes it.
''' </summary>
Public Class Bilgi

    Private Sub TamamButton_Click(sender As Object, e As EventArgs) Handles TamamButton.Click
        Me.Close()
    End Sub

End Class
