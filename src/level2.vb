''' <summary>
''' Runs one matching round. The question text is split into question;answer lines, and four lines
''' are picked at random. The questions go onto the BtnSoal controls, each with a color, and the
''' answers go onto the BtnJwb controls in a separately shuffled order. Button1 checks the
''' highlighted, unsolved question and answer, and a match marks them solved through jtrue, so later
''' resets and checks skip them. When eight buttons are highlighted, Button2 replaces Button1 and
''' loads a new round.
''' </summary>
Public Class level2
    ''' <summary>
    ''' Raw text behind Soal, with one question;answer pair per line, read by RefreshSoal when the
    ''' form loads.
    ''' </summary>
    Private xsoal As String
    Private colorTemp As String
    Public Property color As String
    Public Property Soal As String
        Get
            Return xsoal
        End Get
        Set(value As String)
            xsoal = value
        End Set
    End Property

    Private Sub level2_Load(sender As Object, e As EventArgs) Handles Me.Load
        'RANDOM SOAL
        RefreshSoal()
    End Sub

    ''' <summary>
    ''' Restores colors on unsolved question and answer buttons, while solved ones (status True)
    ''' keep theirs. n is typed Object, so status and resetColor are resolved at run time.
    ''' </summary>
    Public Sub resetColor()
        For Each n In Controls
            If TypeOf (n) Is BtnSoal Then
                If (n.status = False) Then
                    n.resetColor()

                End If

            End If
        Next
        resetColorJawab()

    End Sub
    Public Sub resetColorJawab()
        For Each n In Controls
            If (TypeOf (n) Is BtnJwb) Then
                If (n.status = False) Then
                    n.resetColor()
                End If
            End If
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim counter As Integer = 0

        ' A check runs only when the highlighted count is even. For example, two solved pairs plus
        ' one new question and one new answer give six.
        For Each n In Controls
            If ((TypeOf (n) Is BtnSoal) Or (TypeOf (n) Is BtnJwb)) Then
                If (n.statusColor = True) Then counter += 1
            End If
        Next
        Dim jawabanText As String = ""
        If (counter Mod 2 = 0) Then
            For Each n In Controls
                ' If several unsolved answer buttons are highlighted, the last one in Controls
                ' sets jawabanText.
                If (TypeOf (n) Is BtnJwb) Then
                    If ((n.statusColor = True) And (n.status = False)) Then
                        jawabanText = n.label
                    End If
                End If
            Next

            For Each n In Controls
                If (TypeOf (n) Is BtnSoal) Then
                    If ((n.statusColor = True) And (n.status = False)) Then
                        If (n.jawab = jawabanText) Then
                            jtrue()
                            MsgBox("Answer True")
                        Else
                            MsgBox("Answer Wrong")
                        End If
                    End If
                End If
            Next
        End If
        ' Eight means all four questions and all four answers are lit, which ends the round.
        If (counter = 8) Then
            Button2.Visible = True
            Button1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Every highlighted, unsolved button becomes solved, not only the pair just compared.
    ''' </summary>
    Private Sub jtrue()
        For Each n In Controls
            If ((TypeOf (n) Is BtnSoal) Or (TypeOf (n) Is BtnJwb)) Then
                If (n.statusColor = True) And (n.status = False) Then
                    n.status = True
                End If
            End If
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RefreshSoal()
    End Sub
    Sub randomizeArray(items() As String)
        Dim max_index As Integer = items.Length - 1
        ' Static keeps one Random across calls, so both shuffles in RefreshSoal draw from a single
        ' sequence.
        Static rnd As New Random
        For i As Integer = 0 To max_index
            ' The upper bound of Next is exclusive, so j runs from i to max_index and an item may
            ' stay in place. The caller's array is shuffled in place.
            Dim j As Integer = rnd.Next(i, max_index + 1)

            Dim temp As String = items(i)
            items(i) = items(j)
            items(j) = temp
        Next i
    End Sub
    Private Sub RefreshSoal()
        Button1.Visible = True
        Button2.Visible = False
        Dim arrSoal As String()
        arrSoal = Split(xsoal, vbNewLine)
        ' Text ending in a newline splits to a trailing empty entry, so "a;1" + newline + "b;2" +
        ' newline gives three items and is trimmed to two.
        If arrSoal(UBound(arrSoal)) = "" Then ReDim Preserve arrSoal(UBound(arrSoal) - 1)
        Dim lastIndex As Integer
        lastIndex = UBound(arrSoal)
        Dim questions() As String
        Dim answers() As String
        Dim shuffledAnswers() As String

        ReDim questions(lastIndex)
        ReDim answers(lastIndex)
        ReDim shuffledAnswers(lastIndex)
        ' The first four shuffled lines become the round. Fewer than four lines, or a line without
        ' ';', fails in the loops below.
        randomizeArray(arrSoal)

        Dim pairs(3) As String

        For index As Integer = 0 To 3 Step 1
            Dim arrSplit As String()
            arrSplit = Split(arrSoal(index), ";")
            pairs(index) = arrSoal(index)
            questions(index) = arrSplit(0)
            answers(index) = arrSplit(1)
        Next

        ' Answers are shuffled separately for display, while questions(i) and answers(i) stay
        ' paired for checking.
        randomizeArray(pairs)
        For index As Integer = 0 To 3 Step 1
            Dim arrSplit() As String
            arrSplit = Split(pairs(index), ";")
            shuffledAnswers(index) = arrSplit(1)
        Next
        Dim numItemSoal As Integer = 0
        Dim numItemJawaban As Integer = 0
        Dim colorList() As String = New String() {"blue", "orange", "green", "yellow"}
        ' Controls are filled in collection order. The arrays hold four entries, so there can be
        ' at most four buttons of each type.
        For Each n In Controls
            If (TypeOf (n) Is BtnSoal) Then
                n.refreshText(questions(numItemSoal))
                n.color = colorList(numItemSoal)
                n.jawab = answers(numItemSoal)
                n.status = False
                n.statusColor = False
                n.resetColor()
                numItemSoal += 1
            End If
            If (TypeOf (n) Is BtnJwb) Then
                n.refreshText(shuffledAnswers(numItemJawaban))
                n.label = shuffledAnswers(numItemJawaban)
                n.status = False
                n.statusColor = False
                n.resetColor()
                numItemJawaban += 1
            End If

        Next
    End Sub
End Class
