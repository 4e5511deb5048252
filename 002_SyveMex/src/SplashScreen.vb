''' <summary>
''' The plain splash form shown while the program starts.
''' </summary>
Public Class SplashScreen
    Inherits Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(360, 120)
        Controls.Add(New Label With {.Text = "SyveMex", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                     .Font = New Font(Font.FontFamily, 24)})
    End Sub

End Class
