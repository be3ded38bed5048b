''' <summary>
''' Shows the station logo bitmaps from the project resources as a wrapping row of picture boxes
''' when the form loads.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each logo As Bitmap In {My.Resources._1, My.Resources._2, My.Resources._3, My.Resources._4,
                                    My.Resources._60s, My.Resources._70s, My.Resources._80s, My.Resources._90s,
                                    My.Resources.bbcsco, My.Resources.Capital, My.Resources.Classic, My.Resources.ClassicRock,
                                    My.Resources.Gold, My.Resources.Heart, My.Resources.JackOxfordshire, My.Resources.JackSouth,
                                    My.Resources.Kiss, My.Resources.Magic, My.Resources.o, My.Resources.realXS, My.Resources.smooth}
            ' AutoSize sizes each box to its own image, so the panel lays out logos by their real
            ' widths.
            FlowLayoutPanel1.Controls.Add(New PictureBox With {.Image = logo, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
    End Sub
End Class
