Public Class basic

    Private Sub basic_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim allQuestion() As String = Split(IO.File.ReadAllText("soallevel1.txt"), vbCrLf)
        If allQuestion(UBound(allQuestion)) = "" Then ReDim Preserve allQuestion(UBound(allQuestion) - 1)
        ' UBound gives the last index, not the count, so each array holds jumlahSoal + 1 entries;
        ' ten lines give jumlahSoal = 9.
        Dim jumlahSoal As Integer = UBound(allQuestion)
        Dim questions(jumlahSoal) As String
        Dim options(jumlahSoal) As String
        Dim jawaban(jumlahSoal) As Integer
        Dim numOfQuestion As Integer = jumlahSoal
        Dim i As Integer
        Dim inAllQ(), randomOptions As String
        'mengacak pertanyaan
        randomizeArray(allQuestion)
        'membuat array yang mereferensi soal-pilihan-jawaban benar
        For i = 0 To numOfQuestion
            ' Each line needs five semicolon-separated fields; an empty line, such as one after a
            ' double line break, makes inAllQ(4) throw.
            inAllQ = Split(allQuestion(i), ";")
            questions(i) = inAllQ(0)
            jawaban(i) = inAllQ(4)
            randomOptions = inAllQ(1) & ";" & inAllQ(2) & ";" & inAllQ(3)
            options(i) = randomOptions
        Next
        'menambahkan nilai indexSoal ke control
        For i = 0 To numOfQuestion

            Dim lvl1 As New level1
            lvl1.Left = 0
            lvl1.Top = 0
            lvl1.Pilihan = options(i)
            lvl1.IndexSoal = CStr(i)
            lvl1.jumSoal = numOfQuestion
            lvl1.Jawaban = CStr(jawaban(i))
            lvl1.Soal = questions(i)
            lvl1.refreshSoal()
            Me.Controls.Add(lvl1)
        Next
    End Sub
    ''' <summary>
    ''' The caller's array is shuffled in place, since ByVal copies only the array reference.
    ''' </summary>
    Sub randomizeArray(ByVal items() As String)
        Dim max_index As Integer = items.Length - 1
        Dim rnd As New Random
        Dim i As Integer
        For i = 0 To max_index
            ' Pick an item for position i.
            Dim j As Integer = rnd.Next(i, max_index + 1)

            ' Swap them.
            Dim temp As String = items(i)
            items(i) = items(j)
            items(j) = temp
        Next i
    End Sub
End Class
