' Helpers of the tests: a fresh database made from the schema that ships with src/, in the folder
' the plug-in opens it from, and the closing of the message boxes the forms show.
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Entorno
    Public Const Disco As String = "DISCO-EJEMPLO"
    Public Const Procesador As String = "CPU-EJEMPLO"

    ''' <summary>Hosteleria.mdb in the startup folder, made anew from Hosteleria.sql and then sql.</summary>
    Public Function CrearBaseDatos(Optional ByVal sql As String = "") As Object
        Dim fichero As String = IO.Path.Combine(Application.StartupPath, "Hosteleria.mdb")
        IO.File.Delete(fichero)
        Using bd As New SqliteConnection("Data Source=" & fichero)
            bd.Open()
            Dim esquema As String = IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Entorno).Assembly.Location), "Hosteleria.sql"))
            Using comando As New SqliteCommand(esquema & sql, bd)
                comando.ExecuteNonQuery()
            End Using
        End Using
        Return Utilidades.ConexionBD.AbrirConexion()
    End Function

    ''' <summary>Closes every message box that opens while accion runs, and gives their texts.</summary>
    Public Function CerrandoMensajes(ByVal accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Using reloj As New Timer With {.Interval = 100}
            AddHandler reloj.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If f.GetType().Name = "MessageBoxForm" Then
                                               textos.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                               f.Close()
                                           End If
                                       Next
                                   End Sub
            reloj.Start()
            accion()
        End Using
        Return textos
    End Function
End Module
