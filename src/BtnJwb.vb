Public Class BtnJwb
    'idea: 
    'button bukan jawaban saat di klik: ubah warna chain button jawaban jadi random warna
    'jika button dengan jawaban benar di klik: ubah warna button soal jadi warna dengan nilai jawaban 
    'button jawaban yang benar tidak bisa di ubah warnanya
    Dim color As String
    Public Property value As String
    Public Property label As String
    Public Property status As Boolean = False
    Public Property statusColor As Boolean = False
    
    
    Private Sub BtnJwb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Sub refreshText(text As String)

        Button1.Text = text
    End Sub

    

    ''' <summary>
    ''' Takes the colour from each level2 control on its own form, so this answer button shows
    ''' the colour of the chosen question.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        'each all of button soal find selectedbutton (Benar)
        For Each c As Object In ParentForm.Controls
            If TypeOf c Is level2 Then
                color = c.color
                ' Runs before the repaint below, so this button's own colour is set last.
                c.resetColorJawab()
            End If
        Next

        'ubah warna button kalo status false (Salah)
        If Not status Then

            Button1.BackColor = System.Drawing.Color.FromName(color)
        End If

        ' Set even when status is True and the colour is left unchanged.
        statusColor = True


    End Sub

    Sub resetColor()

        Button1.BackColor = System.Drawing.Color.Empty
        statusColor = False


    End Sub
End Class
