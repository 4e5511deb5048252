''' <summary>
''' The colour picker of SyveMex_Base on its palette image.
''' </summary>
Public Class ColorPaletteTests

    <Fact>
    Public Sub ClickOnThePalette_PicksThePixelsColour_FertigConfirmsIt()
        Using fenster As New Form With {.ClientSize = New Size(300, 300)}
            Dim palette As New ucColorPalette With {.Dock = DockStyle.Fill}
            fenster.Controls.Add(palette)
            fenster.Show()
            Dim box As PictureBox = palette.PictureBoxPalette
            Dim bild As Bitmap = CType(box.BackgroundImage, Bitmap)
            Dim x As Integer = box.ClientSize.Width \ 3, y As Integer = box.ClientSize.Height \ 2
            ' The expected colour scales the client point by image size over box size, e.g. a
            ' 600-pixel-wide image in a 300-wide box maps x 100 to column 200.
            Dim erwartet As Color = bild.GetPixel(CInt(1.0F * bild.Width / box.ClientSize.Width * x), CInt(1.0F * bild.Height / box.ClientSize.Height * y))

            ' OnMouseClick is protected on Control, so reflection raises the click directly
            ' without a real mouse.
            GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})

            Assert.Equal(erwartet.ToArgb(), palette.SelectedColor.ToArgb())
            ' A white result fails the test, so the clicked spot must carry another colour.
            Assert.NotEqual(Color.White.ToArgb(), palette.SelectedColor.ToArgb())
            Assert.True(palette.ButtonFertig.Enabled)
            palette.ButtonFertig.PerformClick()
            ' Fertig disables itself while keeping the picked colour.
            Assert.False(palette.ButtonFertig.Enabled)
            Assert.Equal(erwartet.ToArgb(), palette.SelectedColor.ToArgb())
        End Using
    End Sub

End Class
