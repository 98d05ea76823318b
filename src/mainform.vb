''' <summary>
''' Main window that hides its Panel1, closes the basic and expert forms, and then places a newly
''' built excercise or credit control on itself. Button2 and Button3 only show the basic and expert
''' forms.
''' </summary>
Public Class mainform

    Public Property scorelevel1 As Integer = 0

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Panel1.Hide()
        basic.Close()
        expert.Close()
        excercise()

    End Sub

    ''' <summary>
    ''' Each call adds a new excercise control at 50,120 without removing any earlier one.
    ''' </summary>
    Public Sub excercise()
        Dim ex = New excercise()
        ex.Left = 50
        ex.Top = 120
        Me.Controls.Add(ex)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        basic.Show()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        expert.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Panel1.Hide()
        basic.Close()
        expert.Close()

        credit()
    End Sub

    ''' <summary>
    ''' Same pattern as excercise, placed ten pixels lower at 50,130.
    ''' </summary>
    Public Sub credit()
        Dim cr = New credit()
        cr.Left = 50
        cr.Top = 130
        Me.Controls.Add(cr)
    End Sub
End Class
