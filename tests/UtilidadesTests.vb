''' <summary>
''' Checks the helpers in Utilidades, partly through frmSelImpresora. Colorear applies the stored
''' colours to a form, but a panel coloured with keys the test expects to match nothing keeps its
''' red. Redimensionar reads 800 by 600 from Dimensiones and scales a 400 by 300 form by two, so a
''' button at (10, 20, 40, 30) moves to (20, 40, 80, 60). With English chosen, only Label1 has a
''' translation row, so Label4 keeps its Spanish text. Comprobaciones passes digits and backspace,
''' and for the keypad the keys 2, a, 5, backspace, 3 give "23": "a" is rejected and backspace
''' erases the 5.
''' </summary>
Public Class UtilidadesTests
    <Fact>
    Public Sub ColoreaConLaFilaGuardadaYSinEllaDejaLosColoresDelDiseño()
        Dim bd = CrearBaseDatos()
        Using f As New CodigoQR.frmSelImpresora(bd._conexion, Disco, Procesador, "ES")
            Assert.Equal(Color.FromArgb(-2300176).ToArgb, f.BackColor.ToArgb)
            Assert.Equal(Color.FromArgb(-14734019).ToArgb, f.Label1.ForeColor.ToArgb)
        End Using
        Using panel As New Panel With {.BackColor = Color.Red}
            Call New Utilidades.Colorear(bd._conexion, "OTRO", "OTRA", "x").ColorearFormulario(panel)
            Assert.Equal(Color.Red, panel.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub EscalaLaPosicionYElTamañoDeCadaControl()
        Dim bd = CrearBaseDatos("UPDATE Dimensiones SET ancho = 800, alto = 600;")
        Dim redimensionador As New Utilidades.Redimensionar(bd._conexion, Disco, Procesador)
        Dim ancho, alto As Double
        redimensionador.ObtenerDimensiones(ancho, alto)
        Assert.Equal({800.0, 600.0}, {ancho, alto})
        Using f As New Form With {.Size = New Size(400, 300)}
            Dim boton As New Button With {.Bounds = New Rectangle(10, 20, 40, 30)}
            f.Controls.Add(boton)
            redimensionador.CambiarTamaño(f, 400, 300, ancho, alto, False)
            Assert.Equal(New Size(800, 600), f.Size)
            Assert.Equal(New Rectangle(20, 40, 80, 60), boton.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub TraduceLosControlesConTraduccionYDejaLosDemas()
        Dim bd = CrearBaseDatos("UPDATE configuracion SET idIdioma = 'EN'; INSERT INTO Traducciones VALUES ('EN', 'frmSelImpresora', 'Label1', 'Printers');")
        Using f As New CodigoQR.frmSelImpresora(bd._conexion, Disco, Procesador, "EN")
            Assert.Equal("Printers", f.Label1.Text)
            Assert.Equal("Nº de copias", f.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LasCopiasSoloAdmitenDigitos()
        Dim comprobar As New Utilidades.Comprobaciones
        Assert.Equal("7"c, comprobar.textoSoloNumeros("7"c))
        Assert.Equal(ControlChars.Back, comprobar.textoSoloNumeros(ControlChars.Back))
        Assert.NotEqual("a"c, comprobar.textoSoloNumeros("a"c))

        Dim bd = CrearBaseDatos()
        Using f As New CodigoQR.frmSelImpresora(bd._conexion, Disco, Procesador, "ES")
            f.Show()
            f.txtCopias.Focus()
            Application.DoEvents()
            For Each tecla As String In {"2", "a", "5", ChrW(8), "3"}
                f.EscribirTeclado(New Button With {.Tag = tecla})
            Next
            Assert.Equal("23", f.txtCopias.Text)
            ' The keypad's clear key "x" removes the last digit.
            f.Button9.PerformClick()
            Assert.Equal("2", f.txtCopias.Text)
        End Using
    End Sub
End Class
