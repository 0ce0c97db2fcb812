' Stand-in for the OCR library that pic_Distinguish imports (ocr, which can't be had here): it
' hands the picture to Debian's tesseract-ocr with its Simplified Chinese and English data and
' returns the text read.
Namespace Global.ocr
    Public Class OcrReader
        Public Shared Function Read(ByVal bmp As Bitmap) As String
            Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor_ocr_in.png")
            bmp.Save(file, Imaging.ImageFormat.Png)
            Dim psi As New ProcessStartInfo("tesseract", """" & file & """ stdout -l chi_sim+eng")
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.StandardOutputEncoding = Text.Encoding.UTF8
            Using p As Process = Process.Start(psi)
                Dim text As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return text.Trim()
            End Using
        End Function
    End Class
End Namespace
