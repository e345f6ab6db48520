''' <summary>
''' Button1 hides this form, which stays loaded, and shows the default Form2 instance.
''' </summary>
Public Class Training_Persian

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()

        Form2.Show()
    End Sub
End Class
