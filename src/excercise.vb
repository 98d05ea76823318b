''' <summary>
''' Pages through ImageList1 in PictureBox1: Button2 moves forward, Button1 moves back and Button3
''' returns to mainform's Panel1, with imagesindex holding the current page.
''' </summary>
Public Class excercise
    Private imagesindex As Integer = 0
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Hide()
        mainform.Panel1.Show()

    End Sub

    Private Sub excercise_Load(sender As Object, e As EventArgs) Handles MyBase.Load

       changePictureBox(imagesindex)

    End Sub


    Sub changePictureBox(index As Integer)

        Dim imageCount As Integer = ImageList1.Images.Count

        PictureBox1.Image = ImageList1.Images(index)
        ' Hiding the next button on the last image keeps imagesindex below Images.Count; with 3
        ' images, index 2 hides it.
        If index + 1 = imageCount Then
            Button2.Visible = False

        Else
            Button2.Visible = True
        End If
        ' Hiding the previous button at index 0 keeps imagesindex from going negative.
        If index = 0 Then

            Button1.Visible = False
        Else
            Button1.Visible = True

        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        imagesindex += 1

        changePictureBox(imagesindex)


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        imagesindex -= 1

        changePictureBox(imagesindex)

    End Sub

   
End Class
