Public Class LocucionVozTests
    ''' <summary>
    ''' An espeak-ng of the test's own, first on PATH, writes down each text it is handed. The
    ''' Designer leaves both help texts empty, so only the program's name is to be spoken.
    ''' </summary>
    <Fact>
    Public Sub ElBotonDiceElNombreDelProgramaYNoLosTextosVacios()
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "espeak-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(carpeta)
        Dim dichos As String = IO.Path.Combine(carpeta, "dichos")
        Dim espeak As String = IO.Path.Combine(carpeta, "espeak-ng")
        IO.File.WriteAllText(espeak, "#!/bin/sh" & vbLf & "echo ""$3"" >> '" & dichos & "'" & vbLf)
        Process.Start("chmod", "+x " & espeak).WaitForExit()
        Dim ruta As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", carpeta & ":" & ruta)
        Try
            Dim bd = CrearBaseDatos()
            Dim f = CodigoQR.frmPrincipal.Instance(bd._conexion, Disco, Procesador, "ES")
            f.Show()
            f.LocucionVoz1.Controls.OfType(Of Button).Single.PerformClick()
            f.Close()
            Assert.Equal({"Generación y tratamiento de codigos QR"}, IO.File.ReadAllLines(dichos))
        Finally
            Environment.SetEnvironmentVariable("PATH", ruta)
        End Try
    End Sub
End Class
