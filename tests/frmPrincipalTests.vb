' Through frmPrincipal as the example shows it. Printing needs the CUPS queue Ticket, whose
' listener appends what it gets to the file TICKET_FICHERO (by default /tmp/ticket.out).
Public Class frmPrincipalTests
    ''' <summary>
    ''' An empty or unset TICKET_FICHERO is not the same case: If falls back only when the variable
    ''' is Nothing.
    ''' </summary>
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
        ' A missing file counts as size 0, so a baseline can be taken before anything has been
        ' printed.
        Return If(IO.File.Exists(FicheroTicket), New IO.FileInfo(FicheroTicket).Length, 0)
    End Function

    ''' <summary>What reaches the ticket file after desde, once completo holds or 60 s have passed.</summary>
    Private Shared Function Ticket(ByVal desde As Long, ByVal completo As Func(Of Byte(), Boolean)) As Byte()
        Dim bytes() As Byte = {}
        ' The 60 s deadline keeps a print job that never arrives from hanging the test. On timeout
        ' the last bytes read are still returned, so the assertion shows what did come.
        Dim limite As Date = Now.AddSeconds(60)
        Do
            Threading.Thread.Sleep(200)
            ' ReadWrite sharing lets the listener keep appending while the file is read.
            ' OpenOrCreate avoids an error when nothing has been written yet.
            Using fichero As New IO.FileStream(FicheroTicket, IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                fichero.Position = desde
                ' The file is read again on each pass from desde to its current end, so bytes
                ' grows as more of the job arrives.
                bytes = New Byte(CInt(fichero.Length - desde) - 1) {}
                fichero.Read(bytes, 0, bytes.Length)
            End Using
        Loop Until completo(bytes) OrElse Now > limite
        Return bytes
    End Function

    Private Shared Function Paginas(ByVal bytes() As Byte) As Integer
        ' Each printed copy is counted by one "%%EOF" marker in the ASCII text of the bytes, so
        ' two copies give a count of 2.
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
            ' Generar must yield exactly one message, and no image may be set.
            Assert.Equal({CodigoQR.A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(606)}, Generar(f))
            Assert.Null(f.imgQR.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ImprimirSinImagenAvisaYNoImprime()
        Con("https://example.com", Sub(f)
            Dim antes As Long = Tamaño()
            Assert.Equal({CodigoQR.A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(816)}, CerrandoMensajes(Sub() f.cmdImprimir.PerformClick()))
            ' The two-second wait gives any job that was sent anyway time to reach the file before
            ' its size is compared.
            Threading.Thread.Sleep(2000)
            Assert.Equal(antes, Tamaño())
                 End Sub)
    End Sub

    ''' <summary>Clicks Imprimir on f and, once frmSelImpresora opens, picks Ticket in it and runs eleccion.</summary>
    Private Shared Sub Imprimir(ByVal f As CodigoQR.frmPrincipal, ByVal eleccion As Action(Of CodigoQR.frmSelImpresora))
        ' The click on cmdImprimir does not return until the selector is finished with, so the
        ' Tick handler does the picking while the selector is open.
        Using reloj As New Timer With {.Interval = 200}
            AddHandler reloj.Tick, Sub()
                                       Dim sel = Application.OpenForms.OfType(Of CodigoQR.frmSelImpresora).FirstOrDefault()
                                       If sel Is Nothing Then Return
                                       ' Stopping the timer first makes the pick and eleccion run
                                       ' only once, even if a later tick would still find the
                                       ' selector.
                                       reloj.Stop()
                                       Dim ticket = sel.PanelTactilImpresoras.Controls.OfType(Of Panel).Single.Controls.Cast(Of PanelTactil.ObjetoPanel).Single(Function(o) o.Valor = "Ticket")
                                       ticket.Controls.OfType(Of Button).Single.PerformClick()
                                       eleccion(sel)
                                   End Sub
            reloj.Start()
            f.cmdImprimir.PerformClick()
        End Using
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub ImprimeCadaCopiaEnLaImpresoraElegida(ByVal copias As Integer)
        Con("https://example.com", Sub(f)
            Generar(f)
            Dim antes As Long = Tamaño()
            Imprimir(f, Sub(sel)
                            ' The Integer is converted to text implicitly, so the field gets "1"
                            ' or "2".
                            sel.txtCopias.Text = copias
                            sel.cmdImprimir.PerformClick()
                        End Sub)
            ' The wait ends at copias pages or more, but the assertion needs exactly copias, so an
            ' extra page also fails the test.
            Assert.Equal(copias, Paginas(Ticket(antes, Function(b) Paginas(b) >= copias)))
                 End Sub)
    End Sub

    <Fact>
    Public Sub SalirDelSelectorCancelaYNoImprime()
        Con("https://example.com", Sub(f)
            Generar(f)
            Dim antes As Long = Tamaño()
            Dim elegido As CodigoQR.frmSelImpresora = Nothing
            Imprimir(f, Sub(sel)
                            elegido = sel
                            sel.bt_salir_obs.PerformClick()
                        End Sub)
            ' Leaving with the exit button must close the selector with Cancel, and then nothing
            ' may be printed.
            Assert.Equal(DialogResult.Cancel, elegido.DialogResult)
            Threading.Thread.Sleep(2000)
            Assert.Equal(antes, Tamaño())
                 End Sub)
    End Sub

    <Fact>
    Public Sub CortarTicketEnviaLosBytesSinCambios()
        Con("", Sub(f)
            Dim separador As String = CodigoQR.A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786)
            Dim antes As Long = Tamaño()
            ' Three decimal values are joined with the same separator the form splits on. They
            ' must arrive as the raw bytes 27, 105 and 200, followed by the two zero bytes the
            ' assertion also expects.
            f.CortarTicket("Ticket", "27" & separador & "105" & separador & "200", "")
            Assert.Equal(New Byte() {27, 105, 200, 0, 0}, Ticket(antes, Function(b) b.Length >= 5))
                 End Sub)
    End Sub

    ''' <summary>Raises on the control one of the events that only the window system raises, such as OnClick or OnResizeEnd.</summary>
    Private Shared Sub Lanzar(ByVal control As Control, ByVal metodo As String)
        ' Non-public instance lookup also finds protected methods inherited from Control, such as
        ' OnClick. A wrong name leaves GetMethod with Nothing, and Invoke then throws.
        control.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ElIconoMuestraElNombreDelPlugin()
        Con("", Sub(f)
            Lanzar(f.pic_icono, "OnClick")
            Assert.Equal("CodigoQR", f.lblDll.Text)
            Assert.True(f.lblDll.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub VolverCierraLaUnicaInstanciaYLaSiguienteEsNueva()
        Dim bd = CrearBaseDatos()
        Dim f = CodigoQR.frmPrincipal.Instance(bd._conexion, Disco, Procesador, "ES")
        f.Show()
        ' While the form is open, Instance must hand back the same object whatever the arguments.
        Assert.Same(f, CodigoQR.frmPrincipal.Instance(bd._conexion, Disco, Procesador, "ES"))
        ' After the exit button the form is disposed, so the next Instance call must build a fresh
        ' form.
        f.bt_salir_obs.PerformClick()
        Assert.True(f.IsDisposed)
        Dim nueva = CodigoQR.frmPrincipal.Instance(bd._conexion, Disco, Procesador, "ES")
        Assert.NotSame(f, nueva)
        nueva.Show()
        nueva.Close()
    End Sub

    <Fact>
    Public Sub UnCambioDeTamañoAManoEscalaLosControles()
        Con("", Sub(f)
            Dim controles As New List(Of Control)
            ' The walk is breadth-first from the top-level controls, so nested controls are
            ' included and index i of antes lines up with controles(i).
            Dim pendientes As New Queue(Of Control)(f.Controls.Cast(Of Control))
            Do While pendientes.Count > 0
                Dim control As Control = pendientes.Dequeue()
                controles.Add(control)
                For Each hijo As Control In control.Controls
                    pendientes.Enqueue(hijo)
                Next
            Loop
            Dim antes = controles.ConvertAll(Function(c) c.Bounds)
            ' Setting Size between OnResizeBegin and OnResizeEnd has the same effect as a manual
            ' drag.
            Lanzar(f, "OnResizeBegin")
            f.Size = New Size(768, 576)
            Lanzar(f, "OnResizeEnd")
            Assert.Equal(New Size(768, 576), f.Size)
            For i As Integer = 0 To controles.Count - 1
                Dim r As Rectangle = antes(i)
                ' A factor of 0.75 means the form is expected to start at 1024 by 768. CInt rounds
                ' half to even, so a value of 4.5 becomes 4 and 7.5 becomes 8.
                Dim escalado As New Rectangle(CInt(r.X * 0.75), CInt(r.Y * 0.75), CInt(r.Width * 0.75), CInt(r.Height * 0.75))
                ' An auto-sized control takes the size of its scaled font instead.
                If controles(i).AutoSize Then
                    Assert.Equal(escalado.Location, controles(i).Location)
                Else
                    Assert.Equal(escalado, controles(i).Bounds)
                End If
            Next
                 End Sub)
    End Sub
End Class
