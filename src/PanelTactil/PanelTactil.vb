' Touch panel that lays a list of items out in a grid of NumColumnasPanelInterno by
' NumFilasPanelInterno, a page at a time; the arrows at its sides page through a longer list.
Namespace Global.PanelTactil
    Public Class PanelTactil
        Inherits UserControl

        ''' <summary>
        ''' The grid panel is added before the arrows so that, docking last, it fills the space
        ''' between them.
        ''' </summary>
        Private ReadOnly panelInterno As New Panel With {.Dock = DockStyle.Fill}
        Private ReadOnly flechaIzq As New Button With {.Name = "FlechaIzq", .Text = "<", .Dock = DockStyle.Left, .Width = 50}
        Private ReadOnly flechaDer As New Button With {.Name = "FlechaDer", .Text = ">", .Dock = DockStyle.Right, .Width = 50}
        ''' <summary>
        ''' Holds the caller's own list. Mostrar treats every element as a Control, so the items
        ''' must be controls.
        ''' </summary>
        Private lista As New List(Of Object)
        ''' <summary>
        ''' Zero-based page shown; MostrarLista resets it, and Paginar moves it one at a time.
        ''' </summary>
        Private pagina As Integer
        Private _colorFondoPanel As Color
        Private _colorActivado As Boolean
        ''' <summary>
        ''' The three flags are kept apart because an arrow shows only while both its own flag and
        ''' MovimientoVisible are True. Setting either side recomputes it.
        ''' </summary>
        Private _flechaIzqVisible As Boolean = True
        Private _flechaDerVisible As Boolean = True
        Private _movimientoVisible As Boolean = True

        Public Sub New()
            Controls.Add(panelInterno)
            Controls.Add(flechaIzq)
            Controls.Add(flechaDer)
            AddHandler flechaIzq.Click, Sub() Paginar(-1)
            AddHandler flechaDer.Click, Sub() Paginar(1)
            ' Cell sizes come from the panel's size, so each resize lays the current page out
            ' again.
            AddHandler panelInterno.Resize, Sub() Mostrar()
        End Sub

        Public Property NumColumnasPanelInterno As Integer = 1
        Public Property NumFilasPanelInterno As Integer = 1
        ''' <summary>When False the arrows do not page.</summary>
        Public Property MovimientoActivado As Boolean = True
        ''' <summary>When False the items' buttons show no colour of their own.</summary>
        Public Property ColorVisible As Boolean = True

        ''' <summary>Background of the grid, shown when ColorActivado is set.</summary>
        Public Property ColorFondoPanel As Color
            Get
                Return _colorFondoPanel
            End Get
            Set(ByVal value As Color)
                _colorFondoPanel = value
                PintarFondo()
            End Set
        End Property

        Public Property ColorActivado As Boolean
            Get
                Return _colorActivado
            End Get
            Set(ByVal value As Boolean)
                _colorActivado = value
                PintarFondo()
            End Set
        End Property

        Public Property FlechaIzqVisible As Boolean
            Get
                Return _flechaIzqVisible
            End Get
            Set(ByVal value As Boolean)
                _flechaIzqVisible = value
                flechaIzq.Visible = value And _movimientoVisible
            End Set
        End Property

        Public Property FlechaDerVisible As Boolean
            Get
                Return _flechaDerVisible
            End Get
            Set(ByVal value As Boolean)
                _flechaDerVisible = value
                flechaDer.Visible = value And _movimientoVisible
            End Set
        End Property

        ''' <summary>When False neither arrow shows.</summary>
        Public Property MovimientoVisible As Boolean
            Get
                Return _movimientoVisible
            End Get
            Set(ByVal value As Boolean)
                _movimientoVisible = value
                flechaIzq.Visible = value And _flechaIzqVisible
                flechaDer.Visible = value And _flechaDerVisible
            End Set
        End Property

        Private Sub PintarFondo()
            ' Color.Empty lets the grid take its parent's background instead of a colour of its
            ' own.
            panelInterno.BackColor = If(_colorActivado, _colorFondoPanel, Color.Empty)
        End Sub

        ''' <summary>Shows the first page of the list; an empty list shows an empty panel.</summary>
        Public Sub MostrarLista(ByVal objetos As List(Of Object))
            ' Nothing is copied, so changes the caller makes to the list appear on the next
            ' redraw.
            lista = objetos
            pagina = 0
            Mostrar()
        End Sub

        Private ReadOnly Property PorPagina As Integer
            Get
                ' For example, 3 columns by 2 rows give 6 per page; Max keeps it at least 1 so
                ' page arithmetic never multiplies by zero.
                Return Math.Max(1, NumColumnasPanelInterno * NumFilasPanelInterno)
            End Get
        End Property

        Private Sub Paginar(ByVal paso As Integer)
            If Not MovimientoActivado Then Return
            Dim nueva As Integer = pagina + paso
            ' With 14 items at 6 per page the pages are 0, 1 and 2. From page 2, moving forward
            ' gives 3, and 3 × 6 = 18 ≥ 14, so the move is refused. Going back from page 0 is
            ' refused too.
            If nueva < 0 OrElse nueva * PorPagina >= lista.Count Then Return
            pagina = nueva
            Mostrar()
        End Sub

        Private Sub Mostrar()
            ' Clear detaches the previous page's items without disposing them, so the same
            ' controls can be shown again later.
            panelInterno.Controls.Clear()
            ' Integer division: a 605-pixel width over 3 columns gives cells 201 wide, and the 2
            ' pixels left over stay empty.
            Dim ancho As Integer = panelInterno.ClientSize.Width \ Math.Max(1, NumColumnasPanelInterno)
            Dim alto As Integer = panelInterno.ClientSize.Height \ Math.Max(1, NumFilasPanelInterno)
            ' On page 2 of 14 items at 6 per page, i runs from 12 to Min(14, 18) − 1 = 13, so a
            ' short last page shows only the items it has.
            For i As Integer = pagina * PorPagina To Math.Min(lista.Count, (pagina + 1) * PorPagina) - 1
                Dim objeto As Control = lista(i)
                ' Cells fill row by row: cell 4 with 3 columns lands in column 1 of row 1.
                Dim celda As Integer = i - pagina * PorPagina
                objeto.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                objeto.SetBounds((celda Mod NumColumnasPanelInterno) * ancho, (celda \ NumColumnasPanelInterno) * alto, ancho, alto)
                ' The transparent colour is written into the item itself and is not put back if
                ' ColorVisible later becomes True.
                If Not ColorVisible AndAlso TypeOf objeto Is ObjetoPanel Then CType(objeto, ObjetoPanel).ColorBoton = Color.Transparent
                panelInterno.Controls.Add(objeto)
            Next
        End Sub
    End Class
End Namespace
