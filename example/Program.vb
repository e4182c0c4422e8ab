' Does the point-of-sale host's part: opens the program's database, reads this machine's disk
' and processor identifiers and the language, and shows frmPrincipal as the application's form.
Module Program
    <STAThread>
    Sub Main()
        Dim bd = Utilidades.ConexionBD.AbrirConexion()
        Dim disco As String = ""
        Dim proc As String = ""
        Dim maquina As DataTableReader = bd.ConsultaBD_DataTableReader("select discoUSB, ProcesadorCPU from TablaPrincipal")
        If maquina.Read Then
            disco = maquina("discoUSB")
            proc = maquina("ProcesadorCPU")
        End If
        Dim idioma As String = "ES"
        Dim config As DataTableReader = bd.ConsultaBD_DataTableReader("select idIdioma from configuracion")
        If config.Read Then idioma = config("idIdioma")
        Application.Run(CodigoQR.frmPrincipal.Instance(bd._conexion, disco, proc, idioma))
    End Sub
End Module
