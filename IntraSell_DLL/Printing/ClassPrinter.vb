Namespace Printing

    ''' <summary>
    ''' A receipt (POS) printer that takes ESC/POS control sequences. Print jobs go to the port that
    ''' PrinterPort names, a device or a file.
    ''' </summary>
    Public Class ClassPrinter

        Public Enum ePOSPrinterType
            POSPRINTER_NOVADRUCK
        End Enum

        ''' <summary>
        ''' The printer port: a device such as LPT1 or a printer share, or a file. The local setting
        ''' POSPRINTER_PORT names it, LPT1 without one.
        ''' </summary>
        Public Shared Property PrinterPort As String = PortSetting()

        Private Shared Function PortSetting() As String
            Dim port As String = New ClassSettings().Read("POSPRINTER_PORT")
            Return If(port = "", "LPT1", port)
        End Function

        Private Const ESC As Char = ChrW(27)
        Private Const GS As Char = ChrW(29)

        ''' <summary>
        ''' The printer codes of a print file and the ESC/POS sequences they stand for; [BARCODE] prints the text up to
        ''' [/BARCODE] as a CODE39 barcode (digits, capitals, space and -.$/+%).
        ''' </summary>
        Private Shared ReadOnly codes(,) As String = {
            {"[B]", ESC & "E" & ChrW(1)}, {"[/B]", ESC & "E" & ChrW(0)},
            {"[BIG]", GS & "!" & ChrW(17)}, {"[/BIG]", GS & "!" & ChrW(0)},
            {"[CENTER]", ESC & "a" & ChrW(1)}, {"[/CENTER]", ESC & "a" & ChrW(0)},
            {"[CUT]", GS & "V" & ChrW(0)},
            {"[BARCODE]", GS & "k" & ChrW(4)}, {"[/BARCODE]", ChrW(0)}}

        Public Sub New(ByVal owner As Object, ByVal printerType As ePOSPrinterType, Optional ByVal image As Image = Nothing)
        End Sub

        ''' <summary>Turns the printer codes of the text into the printer's control sequences.</summary>
        Public Sub CodeToPos(ByRef text As String)
            For i As Integer = 0 To codes.GetUpperBound(0)
                text = text.Replace(codes(i, 0), codes(i, 1))
            Next
        End Sub

        Public Sub WriteFile(ByVal filename As String, ByVal content As String)
            System.IO.File.WriteAllText(filename, content)
        End Sub

        ''' <summary>Sends the file to the printer port; characters outside ASCII go as "?".</summary>
        Public Sub PrintFile(ByVal filename As String)
            SendToPort(System.Text.Encoding.ASCII.GetBytes(System.IO.File.ReadAllText(filename)))
        End Sub

        ''' <summary>
        ''' The image as a raster bit image (GS v 0): dark pixels print, a row is padded to whole bytes.
        ''' Each character of the result is one byte. With print, the data goes to the printer port too.
        ''' </summary>
        Public Function LoadImageToPOSPrinter(ByVal image As Image, ByVal print As Boolean) As String
            Dim bmp As New Bitmap(image)
            Dim widthBytes As Integer = (bmp.Width + 7) \ 8
            Dim data As New System.Text.StringBuilder()
            data.Append(GS & "v0" & ChrW(0))
            data.Append(ChrW(widthBytes Mod 256)).Append(ChrW(widthBytes \ 256))
            data.Append(ChrW(bmp.Height Mod 256)).Append(ChrW(bmp.Height \ 256))

            For y As Integer = 0 To bmp.Height - 1
                For xByte As Integer = 0 To widthBytes - 1
                    Dim b As Integer = 0
                    For bit As Integer = 0 To 7
                        Dim x As Integer = xByte * 8 + bit
                        If x < bmp.Width Then
                            Dim c As Color = bmp.GetPixel(x, y)
                            If c.A >= 128 AndAlso 0.299 * c.R + 0.587 * c.G + 0.114 * c.B < 128 Then b = b Or (128 >> bit)
                        End If
                    Next
                    data.Append(ChrW(b))
                Next
            Next
            bmp.Dispose()

            Dim result As String = data.ToString()
            If print Then
                Dim bytes(result.Length - 1) As Byte
                For i As Integer = 0 To result.Length - 1
                    bytes(i) = CByte(AscW(result(i)))
                Next
                SendToPort(bytes)
            End If
            Return result
        End Function

        Private Shared Sub SendToPort(ByVal bytes() As Byte)
            Using port As New System.IO.FileStream(PrinterPort, System.IO.FileMode.Append, System.IO.FileAccess.Write)
                port.Write(bytes, 0, bytes.Length)
            End Using
        End Sub

    End Class

End Namespace
