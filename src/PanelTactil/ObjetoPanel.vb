' One item of the touch panel: a button with an optional picture above it and label below it.
' A click on the button raises ClickBoton with the item itself.
Namespace Global.PanelTactil
    Public Class ObjetoPanel
        Inherits UserControl

        ''' <summary>
        ''' FlatStyle.Flat is needed for FlatAppearance.BorderColor, and so ColorMarcoBoton, to have
        ''' any visible effect.
        ''' </summary>
        Private ReadOnly boton As New Button With {.Dock = DockStyle.Fill, .FlatStyle = FlatStyle.Flat}
        ''' <summary>
        ''' The label and picture start hidden; VisibleLabel and MostrarImagen show them, and while
        ''' hidden they take no room from the button.
        ''' </summary>
        Private ReadOnly etiqueta As New Label With {.Dock = DockStyle.Bottom, .Visible = False}
        Private ReadOnly imagen As New PictureBox With {.Dock = DockStyle.Top, .Visible = False}

        Public Event ClickBoton(ByVal sender As Object, ByVal objeto As ObjetoPanel)

        Public Sub New()
            ' Docking runs from the last control added back to the first, so the Fill button is
            ' added first. That way the label and picture claim their edges before it, and the
            ' button takes what is left. Added last, the button would lie under them.
            Controls.Add(boton)
            Controls.Add(etiqueta)
            Controls.Add(imagen)
            ' Click's own arguments are dropped. Both sender and objeto are the item, so a handler
            ' can read either one to get at Valor.
            AddHandler boton.Click, Sub() RaiseEvent ClickBoton(Me, Me)
        End Sub

        ''' <summary>What the item stands for, handed back to whoever handles ClickBoton.</summary>
        Public Property Valor As Object

        ''' <summary>
        ''' These properties hold no state of their own: each reads and writes the inner control
        ''' directly, so a change shows at once.
        ''' </summary>
        Public Property TextoBoton As String
            Get
                Return boton.Text
            End Get
            Set(ByVal value As String)
                boton.Text = value
            End Set
        End Property

        Public Property FuenteTextoBoton As Font
            Get
                Return boton.Font
            End Get
            Set(ByVal value As Font)
                boton.Font = value
            End Set
        End Property

        ''' <summary>
        ''' PanelTactil sets this to Color.Transparent when its ColorVisible is False, which
        ''' overwrites whatever colour was set here.
        ''' </summary>
        Public Property ColorBoton As Color
            Get
                Return boton.BackColor
            End Get
            Set(ByVal value As Color)
                boton.BackColor = value
            End Set
        End Property

        Public Property ColorLetraBoton As Color
            Get
                Return boton.ForeColor
            End Get
            Set(ByVal value As Color)
                boton.ForeColor = value
            End Set
        End Property

        Public Property ColorMarcoBoton As Color
            Get
                Return boton.FlatAppearance.BorderColor
            End Get
            Set(ByVal value As Color)
                boton.FlatAppearance.BorderColor = value
            End Set
        End Property

        Public Property TextoLabel As String
            Get
                Return etiqueta.Text
            End Get
            Set(ByVal value As String)
                etiqueta.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Hiding the label lets the Fill button grow into the bottom strip it leaves.
        ''' </summary>
        Public Property VisibleLabel As Boolean
            Get
                Return etiqueta.Visible
            End Get
            Set(ByVal value As Boolean)
                etiqueta.Visible = value
            End Set
        End Property

        Public Property ColorFondoLabel As Color
            Get
                Return etiqueta.BackColor
            End Get
            Set(ByVal value As Color)
                etiqueta.BackColor = value
            End Set
        End Property

        Public Property ColorLetraLabel As Color
            Get
                Return etiqueta.ForeColor
            End Get
            Set(ByVal value As Color)
                etiqueta.ForeColor = value
            End Set
        End Property

        Public Property AlineacionTextoLabel As ContentAlignment
            Get
                Return etiqueta.TextAlign
            End Get
            Set(ByVal value As ContentAlignment)
                etiqueta.TextAlign = value
            End Set
        End Property

        ''' <summary>
        ''' Setting an image does not show it; MostrarImagen must also be True.
        ''' </summary>
        Public Property ImagenPictureBox As Image
            Get
                Return imagen.Image
            End Get
            Set(ByVal value As Image)
                imagen.Image = value
            End Set
        End Property

        Public Property MostrarImagen As Boolean
            Get
                Return imagen.Visible
            End Get
            Set(ByVal value As Boolean)
                imagen.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' Decides how the image fits the top strip, whose height is left as the PictureBox's own.
        ''' </summary>
        Public Property ModoTamañoImagenPictureBox As PictureBoxSizeMode
            Get
                Return imagen.SizeMode
            End Get
            Set(ByVal value As PictureBoxSizeMode)
                imagen.SizeMode = value
            End Set
        End Property
    End Class
End Namespace
