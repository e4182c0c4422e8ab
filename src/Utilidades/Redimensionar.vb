' Scales a form and everything inside it to the screen size stored for this machine.
Imports System.Data.OleDb

Namespace Global.Utilidades
    Public Class Redimensionar
        Private ReadOnly conexion As ConexionBD
        Private ReadOnly disco As String
        Private ReadOnly proc As String

        Public Sub New(ByVal conexion As OleDbConnection, ByVal disco As String, ByVal proc As String)
            Me.conexion = New ConexionBD(conexion)
            Me.disco = disco
            Me.proc = proc
        End Sub

        ''' <summary>The size stored in Dimensiones for this machine; with none, the primary screen's.</summary>
        Public Sub ObtenerDimensiones(ByRef ancho As Double, ByRef alto As Double)
            Dim filas As DataTable = conexion.Consulta("SELECT ancho, alto FROM Dimensiones WHERE discoUSB = ? AND ProcesadorCPU = ?", disco, proc)
            If filas.Rows.Count > 0 Then
                ancho = filas.Rows(0)("ancho")
                alto = filas.Rows(0)("alto")
            Else
                ancho = Screen.PrimaryScreen.Bounds.Width
                alto = Screen.PrimaryScreen.Bounds.Height
            End If
        End Sub

        ''' <summary>
        ''' Gives the form the destination size and scales every control's position and size (and
        ''' font, when cambiarFuente is set) by the same factors. All is read before anything
        ''' changes, so anchors and inherited fonts do not scale twice.
        ''' </summary>
        Public Sub CambiarTamaño(ByVal formulario As Control, ByVal anchoOrigen As Double, ByVal altoOrigen As Double, ByVal anchoDestino As Double, ByVal altoDestino As Double, ByVal cambiarFuente As Boolean)
            Dim fx As Double = anchoDestino / anchoOrigen
            Dim fy As Double = altoDestino / altoOrigen
            Dim controles As New List(Of Control)
            Reunir(formulario, controles)
            Dim limites As List(Of Rectangle) = controles.ConvertAll(Function(c) c.Bounds)
            Dim fuentes As List(Of Font) = controles.ConvertAll(Function(c) c.Font)
            ' A form that scales itself when its font changes would undo the size given, so the
            ' fonts change first.
            If cambiarFuente Then
                For i As Integer = 0 To controles.Count - 1
                    controles(i).Font = New Font(fuentes(i).FontFamily, CSng(fuentes(i).Size * Math.Min(fx, fy)), fuentes(i).Style, fuentes(i).Unit)
                Next
            End If
            formulario.Size = New Size(CInt(anchoDestino), CInt(altoDestino))
            For i As Integer = 1 To controles.Count - 1
                Dim r As Rectangle = limites(i)
                controles(i).SetBounds(CInt(r.X * fx), CInt(r.Y * fy), CInt(r.Width * fx), CInt(r.Height * fy))
            Next
        End Sub

        ''' <summary>The control first, then its children, parents before their own children.</summary>
        Private Sub Reunir(ByVal control As Control, ByVal controles As List(Of Control))
            controles.Add(control)
            For Each hijo As Control In control.Controls
                Reunir(hijo, controles)
            Next
        End Sub
    End Class
End Namespace
