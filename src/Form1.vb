''' <summary>
''' Shows eleven bitmap resources in a form-filling flow panel, one auto-sized picture box per
''' bitmap, in array order, wrapping boxes onto new rows.
''' </summary>
Public Class Form1
    Inherits Form

    Public Sub New()
        Dim pictures As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        For Each picture As Bitmap In {My.Resources._019, My.Resources._11954322131712176739question_mark_naught101_02_svg_med,
                                       My.Resources._1230103939292, My.Resources._1430228_092809061_2,
                                       My.Resources._1989862_201933079153_2, My.Resources._2, My.Resources._2009223134017755_2,
                                       My.Resources._5, My.Resources._51, My.Resources._6, My.Resources._6493879_104234004106_2}
            ' AutoSize gives each box its bitmap's natural dimensions.
            pictures.Controls.Add(New PictureBox With {.Image = picture, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
        Controls.Add(pictures)
        ' This is the fixed starting client area, and the flow panel wraps the boxes to fit its
        ' width.
        ClientSize = New Size(640, 220)
        Text = "Form1"
    End Sub
End Class
