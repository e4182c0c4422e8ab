''' <summary>
''' Checks ConexionBD against a database that CrearBaseDatos rebuilds from the schema for each test,
''' so no rows carry over between tests. The tests cover reading the machine row, getting an empty
''' reader from a failing query, deleting only the rows that match a condition, and inserting a row.
''' They also check that a failing insert throws.
''' </summary>
Public Class ConexionBDTests
    <Fact>
    Public Sub AbreLaBaseDatosYDaSusFilas()
        Dim bd = CrearBaseDatos()
        Dim filas As DataTableReader = bd.ConsultaBD_DataTableReader("select discoUSB, ProcesadorCPU from TablaPrincipal")
        Assert.True(filas.Read)
        Assert.Equal(Disco, filas("discoUSB"))
        Assert.Equal(Procesador, filas("ProcesadorCPU"))
    End Sub

    <Fact>
    Public Sub UnaConsultaQueFallaDaUnLectorVacio()
        Dim bd = CrearBaseDatos()
        Assert.False(bd.ConsultaBD_DataTableReader("select nada from TablaQueNoExiste").Read)
    End Sub

    <Fact>
    Public Sub BorraSoloLasFilasQueCumplenLaCondicion()
        ' This row is appended to the schema script, so the table holds two rows before the
        ' delete.
        Dim bd = CrearBaseDatos("INSERT INTO TablaPrincipal VALUES ('OTRO', 'CPU');")
        bd.Delete_BD_Local("TablaPrincipal", "", False, "discoUSB = 'OTRO'")
        Dim filas As DataTableReader = bd.ConsultaBD_DataTableReader("select discoUSB from TablaPrincipal")
        Assert.True(filas.Read)
        Assert.Equal(Disco, filas("discoUSB"))
        Assert.False(filas.Read)
    End Sub

    <Fact>
    Public Sub InsertaUnaFilaYUnaInsercionQueFallaLanza()
        Dim bd = CrearBaseDatos()
        bd.Insert_BD_Local("configuracion", "'EN'", "", False, "idIdioma")
        Dim filas As DataTableReader = bd.ConsultaBD_DataTableReader("select idIdioma from configuracion where idIdioma = 'EN'")
        Assert.True(filas.Read)
        ' With mostrarError False the exception filter does not catch, so the failure reaches the
        ' caller instead of a message box.
        Assert.ThrowsAny(Of Exception)(Sub() bd.Insert_BD_Local("TablaQueNoExiste", "1", "", False, ""))
    End Sub
End Class
