''' <summary>
''' Question button: a click hands its colour name to each level2 control on the parent form after
''' calling that control's resetColor, then paints itself in that colour unless status is True;
''' statusColor records that it was clicked.
''' </summary>
Public Class BtnSoal
    Public Property value As String
    Public Property color As String

    Public Property jawab As String

    Public Property status As Boolean = False
    Public Property statusColor As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        For Each c As Object In ParentForm.Controls
            If TypeOf c Is level2 Then

                c.resetColor()
                c.color = Me.color
            End If
        Next
        If Not status Then


            Button1.BackColor = System.Drawing.Color.FromName(color)

        End If
        statusColor = True

    End Sub

    Sub refreshText(text As String)

        Button1.Text = text
        ' value is kept equal to the shown text.
        value = text
    End Sub

    Sub resetColor()

        Button1.BackColor = System.Drawing.Color.Empty
        statusColor = False

    End Sub

End Class
