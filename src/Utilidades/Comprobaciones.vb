' Checks on typed characters.
Namespace Global.Utilidades
    Public Class Comprobaciones
        ''' <summary>
        ''' A digit or backspace comes back as it is; any other character comes back as a carriage
        ''' return, which neither a text box's KeyPress nor the on-screen keypad adds to the text.
        ''' </summary>
        Public Function textoSoloNumeros(ByVal tecla As Char) As Char
            If Char.IsDigit(tecla) OrElse tecla = ControlChars.Back Then Return tecla
            Return ControlChars.Cr
        End Function
    End Class
End Namespace
