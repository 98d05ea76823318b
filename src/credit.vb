''' <summary>
''' Any click on the form hides it and shows mainform's Panel1.
''' </summary>
Public Class credit

    Private Sub credit_Click(sender As Object, e As EventArgs) Handles MyBase.Click


        Me.Hide()
        mainform.Panel1.Show()

    End Sub

End Class
