' Voice help button: a click speaks the program's name and then the help texts it holds that
' are not empty.
Imports System.Speech.Synthesis

Namespace Global.LocucionVoz
    Public Class LocucionVoz
        Inherits UserControl

        Private ReadOnly boton As New Button With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(boton)
            AddHandler boton.Click, AddressOf Locutar
        End Sub

        ''' <summary>Spoken help about the help button itself.</summary>
        Public Property AudiosBotonAyuda As String = ""
        Public Property AudiosNomPrograma As String = ""
        ''' <summary>Spoken help about the kind of program.</summary>
        Public Property AudiosTipoProgramaAyuda As String = ""
        ''' <summary>Identifies the audio this control speaks for.</summary>
        Public Property IdAudio As String = ""

        Public Property CambiarTextoBoton As String
            Get
                Return boton.Text
            End Get
            Set(ByVal value As String)
                boton.Text = value
            End Set
        End Property

        Private Sub Locutar(ByVal sender As Object, ByVal e As EventArgs)
            Using voz As New SpeechSynthesizer()
                For Each texto As String In {AudiosNomPrograma, AudiosTipoProgramaAyuda, AudiosBotonAyuda}
                    If texto <> "" Then voz.Speak(texto)
                Next
            End Using
        End Sub
    End Class
End Namespace
