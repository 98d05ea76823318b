Public Class basic
    
    Private Sub basic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim once() As String
        ' Each line must be text;choice;choice;choice;answer. A trailing line break leaves an
        ' empty last line, and row(4) then throws.
        Dim full As String = System.IO.File.ReadAllText("soallevel1.txt")
        once = Split(full, vbCrLf)

        Dim jumData As Integer

        ' This is the last index, not the count: 10 lines give 9.
        jumData = UBound(once)

        Dim text(jumData), pilihan(jumData) As String
        Dim letter(jumData) As Integer

        Dim i, countData As Integer

        With Me
            ' Whole lines are shuffled before splitting so each question keeps its own choices and
            ' answer.
            randomizeArray(once)
            For countData = 0 To jumData
                Dim row() As String = Split(once(countData), ";")
                text(countData) = row(0)
                letter(countData) = CInt(row(4))
                pilihan(countData) = row(1) & ";" & row(2) & ";" & row(3)
            Next

            Dim st As level1

            For i = 0 To jumData
                st = New level1
                st.Left = 0
                st.Top = 0
                st.Pilihan = pilihan(i)
                st.IndexSoal = CStr(i)
                st.jumSoal = jumData
                st.Jawaban = CStr(letter(i))
                st.Soal = text(i)
                st.refreshSoal()
                Me.Controls.Add(st)
            Next
        End With
    End Sub
    ''' <summary>
    ''' In-place Fisher-Yates shuffle. ByVal copies only the array reference, so the caller's array
    ''' is shuffled.
    ''' </summary>
    Sub randomizeArray(ByVal items() As String)
        Dim max_index As Integer = items.Length - 1
        Dim rnd As New Random
        Dim i As Integer
        Dim j As Integer
        Dim temp As String

        For i = 0 To max_index
            ' Pick a random element from i To max_index.
            j = rnd.Next(i, max_index + 1)

            ' Swap element i with element j.
            temp = items(i)
            items(i) = items(j)
            items(j) = temp
        Next i
    End Sub
End Class
