' Stand-in for ThoughtWorks.QRCode's encoder, which NuGet does not serve. Only the members the
' forms use are here; the QR code itself is made by QRCoder (NuGet). The bitmap has no quiet
' zone: each module is QRCodeScale pixels in the two colours.
Imports QRCoder

Namespace Global.ThoughtWorks.QRCode.Codec
    Public Class QRCodeEncoder
        Public Enum ENCODE_MODE
            [BYTE]
        End Enum

        Public Property QRCodeEncodeMode As ENCODE_MODE
        Public Property QRCodeScale As Integer
        ''' <summary>0 lets the size follow the data.</summary>
        Public Property QRCodeVersion As Integer
        Public Property QRCodeBackgroundColor As Color
        Public Property QRCodeForegroundColor As Color

        Public Function Encode(ByVal contenido As String, ByVal codificacion As System.Text.Encoding) As Bitmap
            Dim version As Integer = If(QRCodeVersion = 0, -1, QRCodeVersion)
            Using generador As New QRCodeGenerator()
                Using datos As QRCodeData = generador.CreateQrCode(contenido, QRCodeGenerator.ECCLevel.M, codificacion Is System.Text.Encoding.UTF8, False, QRCodeGenerator.EciMode.Default, version)
                    Using codigo As New Global.QRCoder.QRCode(datos)
                        Return codigo.GetGraphic(QRCodeScale, QRCodeForegroundColor, QRCodeBackgroundColor, False)
                    End Using
                End Using
            End Using
        End Function
    End Class
End Namespace
