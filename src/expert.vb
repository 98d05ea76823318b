' On load, places a level2 control at (10, 0) whose Soal is read from soallevel2.txt in the
' current directory.
Imports System.IO
Public Class expert

    Private Sub expert_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim content As New level2
        content.Left = 10
        content.Top = 0

        content.Soal = File.ReadAllText("soallevel2.txt")

        Me.Controls.Add(content)

    End Sub
End Class
