Imports System.Windows.Forms

Public Class ucColorPalette
    Public Property SelectedColor As Color = Nothing

    Private Sub PictureBoxPalette_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBoxPalette.MouseClick

        ' The palette is stretched to fill the box, so click positions are scaled to bitmap
        ' pixels, e.g. a 288 px wide image in a 144 px box gives scaleX 2.
        Dim Bild As Bitmap = PictureBoxPalette.BackgroundImage  ' don't use Me.Image
        Dim scaleX As Single = 1.0F * Bild.Width / PictureBoxPalette.ClientSize.Width
        Dim scaleY As Single = 1.0F * Bild.Height / PictureBoxPalette.ClientSize.Height

        LabelColor.BackColor = Bild.GetPixel(scaleX * e.X, scaleY * e.Y)
        SelectedColor = LabelColor.BackColor

        ButtonFertig.Enabled = SelectedColor <> Nothing
    End Sub

    Private Sub ButtonFertig_Click(sender As Object, e As EventArgs) Handles ButtonFertig.Click
        ' Clicking Fertig confirms the selection, and the button stays disabled until the next
        ' palette click.
        ButtonFertig.Enabled = False
    End Sub
End Class
