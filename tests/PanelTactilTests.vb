' Tests the touch panel on frmSelImpresora, which shows its items as ObjetoPanel buttons inside a
' single inner Panel, five to a page, with FlechaIzq and FlechaDer arrow buttons to change page.
' Mostrados reads the page on screen from that inner Panel, and Pulsar clicks one of the panel's
' own buttons by name. The printer tests compare the panel with PrinterSettings.InstalledPrinters,
' imported as Impresoras. Clicking an item stores its Valor in the form's impresora field and
' shows it in lblImpresora.
Imports Impresoras = System.Drawing.Printing.PrinterSettings

Public Class PanelTactilTests
    Private Shared Function Mostrados(ByVal panel As PanelTactil.PanelTactil) As List(Of PanelTactil.ObjetoPanel)
        ' Single fails the test if the panel holds no inner Panel or more than one, and Cast
        ' throws if any child is not an ObjetoPanel.
        Return panel.Controls.OfType(Of Panel).Single.Controls.Cast(Of PanelTactil.ObjetoPanel).ToList()
    End Function

    Private Shared Sub Pulsar(ByVal control As Control, ByVal nombre As String)
        control.Controls.OfType(Of Button).Single(Function(b) b.Name = nombre).PerformClick()
    End Sub

    <Fact>
    Public Sub MuestraCadaImpresoraYUnClickLaElige()
        Dim bd = CrearBaseDatos()
        Using f As New CodigoQR.frmSelImpresora(bd._conexion, Disco, Procesador, "ES")
            f.Show()
            Dim botones = Mostrados(f.PanelTactilImpresoras)
            Assert.Equal(Impresoras.InstalledPrinters.Cast(Of String), botones.Select(Function(o) o.TextoBoton))
            ' Needs an installed printer whose Valor is exactly "Ticket". Single fails if there is
            ' none or more than one.
            Dim ticket = botones.Single(Function(o) o.Valor = "Ticket")
            ticket.Controls.OfType(Of Button).Single.PerformClick()
            Assert.Equal("Ticket", f.impresora)
            Assert.Equal("Ticket", f.lblImpresora.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LasFlechasPasanDePaginaYUnaListaVaciaNoMuestraNada()
        Dim bd = CrearBaseDatos()
        Using f As New CodigoQR.frmSelImpresora(bd._conexion, Disco, Procesador, "ES")
            f.Show()
            Dim panel = f.PanelTactilImpresoras
            Dim lista As New List(Of Object)
            For i As Integer = 1 To 7
                lista.Add(f.CrearObjetoPanel(i, "P" & i, "", Color.Black, Color.Black, Color.White, Color.Transparent))
            Next
            panel.MostrarLista(lista)
            ' Seven items at five to a page give a first page of 1 to 5 and a second page of 6 and
            ' 7.
            Assert.Equal({1, 2, 3, 4, 5}, Mostrados(panel).Select(Function(o) CInt(o.Valor)))
            Pulsar(panel, "FlechaDer")
            Assert.Equal({6, 7}, Mostrados(panel).Select(Function(o) CInt(o.Valor)))
            ' A second click on the right arrow while on the last page must leave 6 and 7 on
            ' screen instead of moving past the end.
            Pulsar(panel, "FlechaDer")
            Assert.Equal({6, 7}, Mostrados(panel).Select(Function(o) CInt(o.Valor)))
            ' The left arrow returns to the first page, which is full again with five items.
            Pulsar(panel, "FlechaIzq")
            Assert.Equal(5, Mostrados(panel).Count)
            ' An empty list must clear the items on screen, not keep the old page.
            panel.MostrarLista(New List(Of Object))
            Assert.Empty(Mostrados(panel))
        End Using
    End Sub

    <Fact>
    Public Sub SinArgumentosLeeLaMaquinaYElIdiomaDeLaBaseDeDatos()
        ' With no arguments the form reads the size and language itself. These rows set English,
        ' an English Label1 and an 800 by 600 size, so both must show before Show is called.
        CrearBaseDatos("UPDATE configuracion SET idIdioma = 'EN'; INSERT INTO Traducciones VALUES ('EN', 'frmSelImpresora', 'Label1', 'Printers'); UPDATE Dimensiones SET ancho = 800, alto = 600;")
        Using f As New CodigoQR.frmSelImpresora()
            Assert.Equal(New Size(800, 600), f.Size)
            Assert.Equal("Printers", f.Label1.Text)
            f.Show()
            Assert.Equal(Impresoras.InstalledPrinters.Cast(Of String), Mostrados(f.PanelTactilImpresoras).Select(Function(o) o.TextoBoton))
        End Using
    End Sub
End Class
