Imports System.IO
Imports IntraSell_DLL.Printing

''' <summary>
''' Each test points the shared PrinterPort at a temporary file, so the bytes that would go to the
''' printer can be read back.
''' </summary>
Public Class PrinterTests

    <Fact>
    Public Sub PrintFile_SendsPrinterCodesAsEscPos_AsciiOnly()
        Dim printFile As String = Path.GetTempFileName()
        Dim port As String = Path.GetTempFileName()
        Try
            ' PrinterPort is set on the class, not on the instance, so it also reaches the printer
            ' object created next.
            ClassPrinter.PrinterPort = port
            Dim printer As New ClassPrinter(Nothing, ClassPrinter.ePOSPrinterType.POSPRINTER_NOVADRUCK)
            Dim content As String = "[B]Käse[/B][CUT]"
            ' The tags are turned into printer codes before the text is written to the file and
            ' printed from it.
            printer.CodeToPos(content)
            printer.WriteFile(printFile, content)
            printer.PrintFile(printFile)

            ' [B] and [/B] become ESC E 1 and ESC E 0 (bold on and off), [CUT] becomes GS V 0, and
            ' the ä that ASCII cannot hold arrives as a question mark.
            Assert.Equal(New Byte() {27, 69, 1, AscW("K"), AscW("?"), AscW("s"), AscW("e"), 27, 69, 0, 29, 86, 0}, File.ReadAllBytes(port))
        Finally
            File.Delete(printFile)
            File.Delete(port)
        End Try
    End Sub

    <Fact>
    Public Sub LoadImageToPOSPrinter_RasterHeaderAndRows_SentWhenPrinting()
        Dim port As String = Path.GetTempFileName()
        Try
            ClassPrinter.PrinterPort = port
            ' 10 x 2 pixels: white, with the first and the tenth pixel of the first row black.
            Using image As New Bitmap(10, 2)
                Using g As Graphics = Graphics.FromImage(image)
                    g.Clear(Color.White)
                End Using
                image.SetPixel(0, 0, Color.Black)
                image.SetPixel(9, 0, Color.Black)

                Dim printer As New ClassPrinter(Nothing, ClassPrinter.ePOSPrinterType.POSPRINTER_NOVADRUCK, image)
                ' The raster comes back as a string whose characters each stand for one byte; with
                ' True it is also sent to the port.
                Dim data As String = printer.LoadImageToPOSPrinter(image, True)

                ' GS v 0, mode 0, 2 bytes a row, 2 rows, then 2 x 2 data bytes.
                Dim expected As Byte() = {29, 118, 48, 0, 2, 0, 2, 0, 128, 64, 0, 0}
                Assert.Equal(expected, data.Select(Function(c) CByte(AscW(c))).ToArray())
                Assert.Equal(expected, File.ReadAllBytes(port))
            End Using
        Finally
            File.Delete(port)
        End Try
    End Sub

End Class
