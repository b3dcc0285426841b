Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        Me.Size = New Size(lastX, lastY)

        ' The Lists page's grid, PictureBox10 to PictureBox213 in rows of 17, which cleanBoxes empties.
        For i As Integer = 10 To 213
            Dim pb As New PictureBox
            pb.Name = "PictureBox" & i
            pb.Location = New Point(10 + ((i - 10) Mod 17) * 60, 50 + ((i - 10) \ 17) * 60)
            pb.Size = New Size(50, 50)
            pb.SizeMode = PictureBoxSizeMode.CenterImage
            TabPage7.Controls.Add(pb)
        Next
    End Sub

End Class
