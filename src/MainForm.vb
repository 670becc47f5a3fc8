''' <summary>
''' Shows six resource bitmaps side by side in a flow panel that fills the form.
''' </summary>
Public Class MainForm
    Inherits Form

    Public Sub New()
        Dim images As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        For Each image As Bitmap In {My.Resources.BW, My.Resources.COLOR, My.Resources.SVG, My.Resources.DDBW, My.Resources.DDCOLOR, My.Resources.DDSVG}
            ' AutoSize makes each box take the size of its bitmap.
            images.Controls.Add(New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
        Controls.Add(images)
    End Sub
End Class
