' Database helper over the program's OleDb connection: queries that give their rows, and the
' deletes and inserts that frmPrincipal saves the address with.
Imports System.Data.OleDb

Namespace Global.Utilidades
    Public Class ConexionBD
        Public _conexion As OleDbConnection

        Public Sub New(ByVal conexion As OleDbConnection)
            _conexion = conexion
        End Sub

        ''' <summary>
        ''' Opens the program's database, Hosteleria.mdb in the application's startup folder.
        ''' </summary>
        Public Shared Function AbrirConexion() As ConexionBD
            Dim conexion As New OleDbConnection("Provider = Microsoft.ACE.OLEDB.12.0;Data Source = " & Application.StartupPath & "\Hosteleria.mdb")
            conexion.Open()
            Return New ConexionBD(conexion)
        End Function

        ''' <summary>
        ''' Always gives a reader, since every caller reads at once: a query that fails gives an empty one.
        ''' </summary>
        Public Function ConsultaBD_DataTableReader(ByVal sql As String) As DataTableReader
            Try
                Return Consulta(sql).CreateDataReader()
            Catch ex As Exception
                Return New DataTable().CreateDataReader()
            End Try
        End Function

        ''' <summary>Runs a query whose "?" take the values in order; a failure throws.</summary>
        Friend Function Consulta(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
            Dim tabla As New DataTable()
            Using comando As New OleDbCommand(sql, _conexion)
                For Each valor As Object In valores
                    comando.Parameters.AddWithValue("?", valor)
                Next
                Using lector = comando.ExecuteReader()
                    tabla.Load(lector)
                End Using
            End Using
            Return tabla
        End Function

        ''' <summary>
        ''' Deletes the rows of tabla that meet condicion (all of them when it is empty), in the
        ''' database file baseDatos or, when that is empty, in this connection's.
        ''' </summary>
        Public Sub Delete_BD_Local(ByVal tabla As String, ByVal baseDatos As String, ByVal mostrarError As Boolean, ByVal condicion As String)
            Ejecutar("DELETE FROM " & tabla & If(condicion <> "", " WHERE " & condicion, ""), baseDatos, mostrarError)
        End Sub

        ''' <summary>
        ''' Inserts a row of valores into tabla, into the columns campos (all, in order, when empty).
        ''' </summary>
        Public Sub Insert_BD_Local(ByVal tabla As String, ByVal valores As String, ByVal baseDatos As String, ByVal mostrarError As Boolean, ByVal campos As String)
            Ejecutar("INSERT INTO " & tabla & If(campos <> "", " (" & campos & ")", "") & " VALUES (" & valores & ")", baseDatos, mostrarError)
        End Sub

        ''' <summary>A failure throws, or is shown as a message when mostrarError is set.</summary>
        Private Sub Ejecutar(ByVal sql As String, ByVal baseDatos As String, ByVal mostrarError As Boolean)
            Dim conexion As OleDbConnection = _conexion
            If baseDatos <> "" Then
                conexion = New OleDbConnection(Replace(_conexion.ConnectionString, _conexion.DataSource, baseDatos))
                conexion.Open()
            End If
            Try
                Using comando As New OleDbCommand(sql, conexion)
                    comando.ExecuteNonQuery()
                End Using
            Catch ex As Exception When mostrarError
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                If conexion IsNot _conexion Then conexion.Close()
            End Try
        End Sub
    End Class
End Namespace
