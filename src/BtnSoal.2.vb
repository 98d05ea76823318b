Public Class BtnSoal

    Public Property value As String
    Public Property color As String
    Public Property jawab As String
    Public Property status As Boolean = False
    Public Property statusColor As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each ctrl As Object In Form.ActiveForm.Controls
            If TypeOf ctrl Is level2 Then
                ctrl.resetColor()

                ' Answer buttons read this colour when clicked, which pairs them with this
                ' question.
                ctrl.color = color
            End If
        Next
        If status = False Then
            Button1.BackColor = System.Drawing.Color.FromName(color)
        End If
        ' Set even when status blocked the recolouring.
        statusColor = True
    End Sub

    Public Sub refreshText(ByVal text As String)
        Button1.Text = text
        ' Unlike BtnJwb.refreshText, this also stores the text in value.
        value = text
    End Sub

    Public Sub resetColor()
        Button1.BackColor = System.Drawing.Color.Empty
        statusColor = False
    End Sub
End Class
