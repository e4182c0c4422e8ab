' Through frmPrincipal as the example shows it. Printing needs the CUPS queue Ticket, whose
' listener appends what it gets to the file TICKET_FICHERO (by default /tmp/ticket.out).
Public Class frmPrincipalTests
    Private Shared ReadOnly FicheroTicket As String = If(Environment.GetEnvironmentVariable("TICKET_FICHERO"), "/tmp/ticket.out")

    ''' <summary>Shows frmPrincipal with direccion typed, runs prueba on it and closes it.</summary>
    Private Shared Sub Con(ByVal direccion As String, ByVal prueba As Action(Of CodigoQR.frmPrincipal))
        Dim bd = CrearBaseDatos()
        Dim f = CodigoQR.frmPrincipal.Instance(bd._conexion, Disco, Procesador, "ES")
        f.Show()
        f.txtUrl.Text = direccion
        Try
            prueba(f)
        Finally
            f.Close()
        End Try
    End Sub

    Private Shared Function Tamaño() As Long
        Return If(IO.File.Exists(FicheroTicket), New IO.FileInfo(FicheroTicket).Length, 0)
    End Function

    ''' <summary>What reaches the ticket file after desde, once completo holds or 60 s have passed.</summary>
    Private Shared Function Ticket(ByVal desde As Long, ByVal completo As Func(Of Byte(), Boolean)) As Byte()
        Dim bytes() As Byte = {}
        Dim limite As Date = Now.AddSeconds(60)
        Do
            Threading.Thread.Sleep(200)
            Using fichero As New IO.FileStream(FicheroTicket, IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                fichero.Position = desde
                bytes = New Byte(CInt(fichero.Length - desde) - 1) {}
                fichero.Read(bytes, 0, bytes.Length)
            End Using
        Loop Until completo(bytes) OrElse Now > limite
        Return bytes
    End Function

    Private Shared Function Paginas(ByVal bytes() As Byte) As Integer
        Return Text.RegularExpressions.Regex.Matches(Text.Encoding.ASCII.GetString(bytes), "%%EOF").Count
    End Function

    Private Shared Function Generar(ByVal f As CodigoQR.frmPrincipal) As List(Of String)
        Return CerrandoMensajes(Sub() f.cmdGenerar.PerformClick())
    End Function

    <Fact>
    Public Sub GenerarMuestraElCodigoDeLaDireccion()
        Con("https://example.com/carta?mesa=7", Sub(f)
            Generar(f)
            ' The code has no quiet zone of its own: the reader gets it on a white margin.
            Using marco As New Bitmap(f.imgQR.Image.Width + 80, f.imgQR.Image.Height + 80)
                Using g As Graphics = Graphics.FromImage(marco)
                    g.Clear(Color.White)
                    g.DrawImage(f.imgQR.Image, 40, 40, f.imgQR.Image.Width, f.imgQR.Image.Height)
                End Using
                Assert.Equal("https://example.com/carta?mesa=7", New ZXing.BarcodeReader().Decode(marco).Text)
            End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub GenerarSinDireccionAvisaYNoHaceImagen()
        Con("   ", Sub(f)
            Assert.Equal({CodigoQR.A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(606)}, Generar(f))
            Assert.Null(f.imgQR.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ImprimirSinImagenAvisaYNoImprime()
        Con("https://example.com", Sub(f)
            Dim antes As Long = Tamaño()
            Assert.Equal({CodigoQR.A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(816)}, CerrandoMensajes(Sub() f.cmdImprimir.PerformClick()))
            Threading.Thread.Sleep(2000)
            Assert.Equal(antes, Tamaño())
                 End Sub)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub ImprimeCadaCopiaEnLaImpresoraElegida(ByVal copias As Integer)
        Con("https://example.com", Sub(f)
            Generar(f)
            Dim antes As Long = Tamaño()
            Using eleccion As New Timer With {.Interval = 200}
                AddHandler eleccion.Tick, Sub()
                                              Dim sel = Application.OpenForms.OfType(Of CodigoQR.frmSelImpresora).FirstOrDefault()
                                              If sel Is Nothing Then Return
                                              eleccion.Stop()
                                              Dim ticket = sel.PanelTactilImpresoras.Controls.OfType(Of Panel).Single.Controls.Cast(Of PanelTactil.ObjetoPanel).Single(Function(o) o.Valor = "Ticket")
                                              ticket.Controls.OfType(Of Button).Single.PerformClick()
                                              sel.txtCopias.Text = copias
                                              sel.cmdImprimir.PerformClick()
                                          End Sub
                eleccion.Start()
                f.cmdImprimir.PerformClick()
            End Using
            Assert.Equal(copias, Paginas(Ticket(antes, Function(b) Paginas(b) >= copias)))
                 End Sub)
    End Sub

    <Fact>
    Public Sub CortarTicketEnviaLosBytesSinCambios()
        Con("", Sub(f)
            Dim separador As String = CodigoQR.A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786)
            Dim antes As Long = Tamaño()
            f.CortarTicket("Ticket", "27" & separador & "105" & separador & "200", "")
            Assert.Equal(New Byte() {27, 105, 200, 0, 0}, Ticket(antes, Function(b) b.Length >= 5))
                 End Sub)
    End Sub
End Class
