Public Class level1
    Public Property Soal As String
    Public Property Pilihan As String
    Public Property IndexSoal As String
    Public Property Jawaban As String
    Public Property jumSoal As Integer

    Sub refreshSoal()
        Label1.Text = Soal
        'pilihan dipisah dengan ";"
        Dim pilih() As String = Split(Pilihan, ";")
        Button1.Text = pilih(0)
        Button2.Text = pilih(1)
        Button3.Text = pilih(2)
    End Sub

    ''' <summary>
    ''' Each button's Tag holds its number (1 to 3), which is compared with Jawaban. The answered
    ''' question hides itself so the next one under it shows; the last one tells the score.
    ''' </summary>
    Private Sub Button_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        If sender.Tag = Jawaban Then
            mainform.scorelevel1 += 1
        End If
        Me.Hide()
        If IndexSoal = CStr(jumSoal) Then
            MsgBox("Your Score: " & mainform.scorelevel1, MsgBoxStyle.OkOnly)
            mainform.scorelevel1 = 0
            basic.Close()
        End If
    End Sub
End Class
