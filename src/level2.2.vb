Public Class level2

    Dim xsoal, colorTemp As String
    Dim _color As String
    Public Property color() As String
        Get
            Return _color
        End Get
        Set(ByVal Value As String)
            _color = Value
        End Set
    End Property
    Public Property Soal() As String
        Get
            Return xsoal
        End Get
        Set(Value As String)
            xsoal = Value
        End Set
    End Property

    ''' <summary>
    ''' RefreshSoal runs on load, so Soal must already be assigned by then.
    ''' </summary>
    Private Sub level2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RefreshSoal()
    End Sub
    Public Sub resetColor()
        ' Ctl is late-bound Object, so these member calls rely on Option Strict Off. Locked
        ' buttons keep their colour.
        For Each Ctl In Me.Controls
            If TypeOf Ctl Is BtnSoal Then
                If Ctl.status = False Then
                    Ctl.resetColor()
                End If
            End If
        Next
        resetColorJawab()
    End Sub
    Public Sub resetColorJawab()
        For Each Ctl In Me.Controls
            If TypeOf Ctl Is BtnJwb Then
                If Ctl.status = False Then
                    Ctl.resetColor()
                End If
            End If
        Next
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim terpilih As Integer = 0
        ' Already locked pairs still count here, so 8 means every button is selected.
        For Each Ctl In Me.Controls
            If TypeOf Ctl Is BtnSoal Or TypeOf Ctl Is BtnJwb Then
                If Ctl.statusColor = True Then
                    terpilih += 1
                End If
            End If
        Next
        Dim var As String = ""
        If terpilih Mod 2 = 0 Then

            ' Only the last unlocked selected answer is compared.
            For Each Ctl In Me.Controls
                If TypeOf Ctl Is BtnJwb Then
                    If Ctl.statusColor = True And Ctl.status = False Then
                        var = Ctl.label
                    End If
                End If
            Next

            For Each Ctl In Me.Controls
                If TypeOf Ctl Is BtnSoal Then
                    If Ctl.statusColor = True And Ctl.status = False Then
                        If Ctl.jawab = var Then
                            jtrue()
                            MsgBox("Answer True", MsgBoxStyle.OkOnly)
                        Else
                            MsgBox("Answer Wrong", MsgBoxStyle.OkOnly)
                        End If
                    End If
                End If
            Next

        End If
        If terpilih = 8 Then
            Button2.Visible = True
            Button1.Visible = False
        End If
    End Sub
    Private Sub jtrue()
        For Each Ctl In Me.Controls
            If TypeOf Ctl Is BtnSoal Or TypeOf Ctl Is BtnJwb Then
                If Ctl.statusColor = True And Ctl.status = False Then
                    Ctl.status = True
                End If
            End If
        Next
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RefreshSoal()
    End Sub
    ''' <summary>
    ''' Shuffles the array in place, so the caller's array is reordered. Each position i swaps with
    ''' a random index from i to the last, inclusive.
    ''' </summary>
    Public Sub randomizeArray(ByVal items() As String)
        Dim max_index As Integer = items.Length - 1
        Dim rnd As New Random
        For i As Integer = 0 To max_index
            Dim j As Integer = rnd.Next(i, max_index + 1)
            Dim temp As String = items(i)
            items(i) = items(j)
            items(j) = temp
        Next i
    End Sub

    ''' <summary>
    ''' Needs Soal set to at least four CrLf-separated lines that each contain ";", or the loops
    ''' below go out of range. Text before ";" is the prompt and text after it is the answer.
    ''' </summary>
    Private Sub RefreshSoal()
        Button1.Visible = True
        Button2.Visible = False
        Dim list_soal() As String
        Dim list_soal_jawab(), list_soal_pertanyaan(), a_abjad() As String
        Dim separator As String
        Dim countPertanyaan As Integer

        separator = ControlChars.CrLf
        list_soal = Split(xsoal, separator)
        countPertanyaan = UBound(list_soal)
        Dim index_soal_jawab As String() = New String(countPertanyaan) {}
        Dim index_soal_pertanyaan As String() = New String(countPertanyaan) {}
        ReDim a_abjad(countPertanyaan)
        randomizeArray(list_soal)
        Dim temp_abjad(3) As String

        For i As Integer = 0 To 3
            list_soal_jawab = Split(list_soal(i), ";")
            temp_abjad(i) = list_soal(i)
            index_soal_jawab(i) = list_soal_jawab(0)
            index_soal_pertanyaan(i) = list_soal_jawab(1)
        Next
        ' The same four pairs are shuffled again, so the answer buttons come out in a different
        ' order from the prompts.
        randomizeArray(temp_abjad)
        For j As Integer = 0 To 3
            list_soal_pertanyaan = Split(temp_abjad(j), ";")
            a_abjad(j) = list_soal_pertanyaan(1)
        Next

        Dim numItemSoal As Integer = 0
        Dim numItemJawaban As Integer = 0
        Dim warna() As String = {"blue", "orange", "green", "yellow"}
        ' Controls are filled in collection order. With the designer's Add order, BtnSoal4 gets
        ' index 0 and "blue". More than four buttons of either kind would overrun these four-entry
        ' arrays.
        For Each Ctl In Me.Controls
            If TypeOf Ctl Is BtnSoal Then
                Ctl.refreshText(index_soal_jawab(numItemSoal))
                Ctl.color = warna(numItemSoal)
                Ctl.jawab = index_soal_pertanyaan(numItemSoal)
                Ctl.status = False
                Ctl.statusColor = False
                Ctl.resetColor()
                numItemSoal += 1
            End If
            If TypeOf Ctl Is BtnJwb Then
                Ctl.refreshText(a_abjad(numItemJawaban))
                Ctl.label = a_abjad(numItemJawaban)
                Ctl.status = False
                Ctl.statusColor = False
                Ctl.resetColor()
                numItemJawaban += 1
            End If
        Next

    End Sub
End Class
