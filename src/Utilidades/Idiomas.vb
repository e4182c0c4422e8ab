' Translates a form into the language of configuracion, from the Traducciones table.
Imports System.Data.OleDb

Namespace Global.Utilidades
    Public Class Idiomas
        ''' <summary>
        ''' Each control named in Traducciones for this form and language takes the stored text;
        ''' the others keep theirs.
        ''' </summary>
        Public Sub TraducirFormulario(ByVal conexion As OleDbConnection, ByVal formulario As Control)
            Dim bd As New ConexionBD(conexion)
            Dim textos As DataTable = bd.Consulta("SELECT t.control, t.texto FROM Traducciones t, configuracion c WHERE t.idIdioma = c.idIdioma AND t.formulario = ?", formulario.Name)
            Dim traducciones As New Dictionary(Of String, String)
            For Each fila As DataRow In textos.Rows
                traducciones(fila("control")) = fila("texto")
            Next
            Traducir(formulario, traducciones)
        End Sub

        Private Sub Traducir(ByVal control As Control, ByVal traducciones As Dictionary(Of String, String))
            If traducciones.ContainsKey(control.Name) Then control.Text = traducciones(control.Name)
            For Each hijo As Control In control.Controls
                Traducir(hijo, traducciones)
            Next
        End Sub
    End Class
End Namespace
