Public Class BtnJwb
    Dim selectedColor As String
    Public Property value As String
    Public Property label As String
    Public Property status As Boolean = False
    Public Property statusColor As Boolean = False
    Private Sub BtnJwb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Sub refreshText(ByVal text As String)
        Button1.Text = text

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Takes the colour that the last question button stored on the level2 control, so a
        ' question must be clicked first.
        For Each ctrl As Object In Form.ActiveForm.Controls
            If TypeOf ctrl Is level2 Then
                selectedColor = ctrl.color
                ctrl.resetColorJawab()
            End If
        Next
        If status = False Then

            Button1.BackColor = Color.FromName(selectedColor)
        End If
        ' Set even when status blocked the recolouring.
        statusColor = True
    End Sub

    Public Sub resetColor()
        Button1.BackColor = Color.Empty
        statusColor = False
    End Sub
End Class
