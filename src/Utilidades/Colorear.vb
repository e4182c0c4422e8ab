' Colours of a form on this machine, from the Colores table: the row for the form itself, or else
' the machine's row with an empty formulario. A colour that is not stored leaves the Designer's.
Imports System.Data.OleDb

Namespace Global.Utilidades
    Public Class Colorear
        Private ReadOnly fila As DataRow

        Public Sub New(ByVal conexion As OleDbConnection, ByVal disco As String, ByVal proc As String, ByVal formulario As String)
            Dim colores As DataTable = New ConexionBD(conexion).Consulta("SELECT colorFondo, colorLetra, colorBoton, colorMarcoBoton, colorTextBox, colorFoco FROM Colores WHERE discoUSB = ? AND ProcesadorCPU = ? AND (formulario = ? OR formulario = '') ORDER BY formulario DESC", disco, proc, formulario)
            If colores.Rows.Count > 0 Then fila = colores.Rows(0)
        End Sub

        ''' <summary>The stored colour, or Color.Empty when there is none.</summary>
        Private Function Leer(ByVal columna As String) As Color
            If fila Is Nothing OrElse IsDBNull(fila(columna)) Then Return Color.Empty
            Return Color.FromArgb(CInt(fila(columna)))
        End Function

        Public Function ObtenerColor_Foco() As Color
            Return Leer("colorFoco")
        End Function

        Public Function ObtenercolorTextBox() As Color
            Return Leer("colorTextBox")
        End Function

        Public Function Obtenercolorletra() As Color
            Return Leer("colorLetra")
        End Function

        Public Function ObtenerColor_MarcoBoton() As Color
            Return Leer("colorMarcoBoton")
        End Function

        ''' <summary>
        ''' Buttons take the button, frame and text colours, text boxes their own and the text
        ''' colour, labels the text colour, and every other control the background colour.
        ''' </summary>
        Public Sub ColorearFormulario(ByVal control As Control)
            If TypeOf control Is Button Then
                Poner(control, Leer("colorBoton"), Leer("colorLetra"))
                If Not Leer("colorMarcoBoton").IsEmpty Then CType(control, Button).FlatAppearance.BorderColor = Leer("colorMarcoBoton")
            ElseIf TypeOf control Is TextBox Then
                Poner(control, ObtenercolorTextBox(), Obtenercolorletra())
            ElseIf TypeOf control Is Label Then
                Poner(control, Color.Empty, Obtenercolorletra())
            Else
                Poner(control, Leer("colorFondo"), Color.Empty)
            End If
            For Each hijo As Control In control.Controls
                ColorearFormulario(hijo)
            Next
        End Sub

        Private Sub Poner(ByVal control As Control, ByVal fondo As Color, ByVal letra As Color)
            If Not fondo.IsEmpty Then control.BackColor = fondo
            If Not letra.IsEmpty Then control.ForeColor = letra
        End Sub
    End Class
End Namespace
