' Kiosk form that builds a QR code from a typed or stored address, saves that address in the
' database and prints it with the company name on a ticket printer. A constructor sets the
' connection, machine identifiers and language, then calls lanzarPrincipal, which builds, colours,
' scales and translates the controls. Load calls PantallaInicial, which caches the company name
' and paper-cut sequence and preloads the address. Keyboard buttons type into the last focused
' text box through EscribirTeclado. Printing draws each copy through imprimirZENLETOR_PrintPage
' and follows it with CortarTicket. The shared Instance property keeps a single open form.
Imports System.Data.OleDb
Imports Utilidades
Imports System.Drawing.Printing


Public Class frmPrincipal

    ''' <summary>
    ''' Database helper used by every query.
    ''' </summary>
    Dim objConexion As ConexionBD
    ''' <summary>
    ''' Set only when txtUrl gets focus and never cleared, so keyboard buttons keep typing into it
    ''' after a button click takes the focus away.
    ''' </summary>
    Dim oControl As TextBox 'Para el uso del teclado virtual. Define el tipo de control seleccionado
    ''' <summary>
    ''' ToArgb of opaque white is -1 (&amp;HFFFFFFFF). The value is kept as an Integer and turned
    ''' back into a Color for the QR background.
    ''' </summary>
    Private colorBlanco As Integer = Color.White.ToArgb()
    ''' <summary>
    ''' Opaque black as ARGB is &amp;HFF000000, which is -16777216. It is used as the QR foreground.
    ''' </summary>
    Private colorNegro As Integer = Color.Black.ToArgb()

    Private conexionPrincipal As OleDbConnection
    Private conexionInformes As OleDbConnection
    Private redimensionador As Redimensionar
    Private colorForm As Colorear
    Private strDisco As String
    Private strProcesador As String
    ''' <summary>
    ''' Form size recorded before a resize; ResizeEnd scales from it to the new size.
    ''' </summary>
    Private anchoAnterior As Double
    Private altoAnterior As Double
    Private idioma As String
    Private discoProcesador As String
    Private nombreBD As String
    Dim traduce As Idiomas
    Dim colorback As Color
    Dim colorforecolor As Color
    Dim modoAdmin As String = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3621)
    Private conexionEspecial As Boolean = False


    ''' <summary>
    ''' Order matters: colorForm, redimensionador and idioma must be set before lanzarPrincipal uses
    ''' them, and conexionPrincipal before obtenerNombreBD reads its DataSource.
    ''' </summary>
    Public Sub New(ByVal conexion As OleDbConnection, ByVal disco As String, ByVal proc As String, ByVal idiomaTrad As String)
        Me.conexionPrincipal = conexion
        Me.objConexion = New ConexionBD(conexionPrincipal)
        Me.strDisco = disco
        Me.strProcesador = proc
        Me.colorForm = New Colorear(conexionPrincipal, strDisco, strProcesador, System.Reflection.Assembly.GetExecutingAssembly().GetName().Name + A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(2788) + Me.GetType.ToString)
        Me.redimensionador = New Redimensionar(conexionPrincipal, strDisco, strProcesador)
        Me.idioma = idiomaTrad
        Me.discoProcesador = strDisco + strProcesador
        ' The report connection is only created here, not opened.
        AbroConexionInformes()
        nombreBD = obtenerNombreBD()
        lanzarPrincipal()

        ' When the lowercased connection string contains either fragment, the form switches to
        ' conexionEspecial and replaces the default modoAdmin value.
        If LCase(objConexion._conexion.ConnectionString()).Contains(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3642)) Or LCase(objConexion._conexion.ConnectionString()).Contains(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3651)) Then
            Me.conexionEspecial = True
            modoAdmin = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3664)
        End If

    End Sub

    ''' <summary>
    ''' Parameterless path: it finds the machine identifiers and opens its own connection instead of
    ''' receiving them from the caller.
    ''' </summary>
    Public Sub New()
        ' Fills strDisco and strProcesador by reference before they are passed to the resizer and
        ' colouring helpers.
        ObtenerDisco_Procesador(strDisco, strProcesador)
        objConexion = ConexionBD.AbrirConexion
        Me.conexionPrincipal = objConexion._conexion
        Me.redimensionador = New Redimensionar(conexionPrincipal, strDisco, strProcesador)
        Me.colorForm = New Colorear(conexionPrincipal, strDisco, strProcesador, System.Reflection.Assembly.GetExecutingAssembly().GetName().Name + A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(2788) + Me.GetType.ToString)
        Me.discoProcesador = strDisco + strProcesador
        AbroConexionInformes()
        nombreBD = obtenerNombreBD()

        ' Default language, kept when the query returns no row or a null value.
        idioma = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1038)

        Dim rs As DataTableReader = objConexion.ConsultaBD_DataTableReader(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3681))
        If rs.Read Then
            ' IIf evaluates both branches, so the column is read even when it is null. Only the
            ' chosen value is kept.
            idioma = IIf(IsDBNull(rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3736))), A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1038), rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3736)))
        End If
        ' The language must be settled before this call, because lanzarPrincipal translates the
        ' screen with it.
        lanzarPrincipal()

        If LCase(objConexion._conexion.ConnectionString()).Contains(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3642)) Or LCase(objConexion._conexion.ConnectionString()).Contains(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3651)) Then
            Me.conexionEspecial = True
            modoAdmin = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3664)
        End If

    End Sub

Private Sub frmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rebuilds the helper over the same conexionPrincipal before the first queries of
        ' PantallaInicial.
        objConexion = New ConexionBD(conexionPrincipal)
        PantallaInicial()

    End Sub

    ''' <summary>
    ''' Returns the first row's column value, or an empty string when there is no row or the value
    ''' is null.
    ''' </summary>
    Public Function ObtenerNomEmpresa() As String

        Dim resultado As String = ""
        Dim rs As DataTableReader = objConexion.ConsultaBD_DataTableReader(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(38))
        If rs.Read Then
            resultado = IIf(IsDBNull(rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(83))), "", rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(83)))
        End If
        Return resultado
    End Function

    ''' <summary>
    ''' Same pattern as ObtenerNomEmpresa: an empty string on no row or null. The result preloads
    ''' txtUrl.
    ''' </summary>
    Public Function ObtenerUrlQR() As String

        Dim resultado As String = ""
        Dim rs As DataTableReader = objConexion.ConsultaBD_DataTableReader(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(96))
        If rs.Read Then
            resultado = IIf(IsDBNull(rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(199))), "", rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(199)))
        End If
        Return resultado
    End Function

    ''' <summary>
    ''' These three are filled once by PantallaInicial and read again each time a ticket is printed
    ''' or cut.
    ''' </summary>
    Dim secuenciaCorte As String
    Dim terminal As String
    Dim nomEmpresa As String


    ''' <summary>
    ''' Setting txtUrl.Text fires TextChanged, which shows the buttons when the stored address has 3
    ''' or more characters. Focus then fires GotFocus, which arms the on-screen keyboard.
    ''' </summary>
    Public Sub PantallaInicial()
        nomEmpresa = ObtenerNomEmpresa()
        secuenciaCorte = obtenerSecuenciaCorte()
        txtUrl.Text = ObtenerUrlQR()
        txtUrl.Focus()
    End Sub


    ''' <summary>
    ''' The terminal is looked up by disk and processor identifiers joined into one literal, with
    ''' single quotes doubled. Without a matching row, terminal keeps its previous value.
    ''' </summary>
    Public Sub ObtenerTerminal()

        Dim sql = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(210) + Replace(Me.strDisco, "'", "''") + Replace(Me.strProcesador, "'", "''") +
                   A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(321)


        Dim rs As DataTableReader = objConexion.ConsultaBD_DataTableReader(sql)
        If rs.Read Then
            Me.terminal = rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(324))
        End If
        rs.Close()

    End Sub

    ''' <summary>
    ''' Resolves the terminal first, then reads that terminal's cut sequence. Returns an empty
    ''' string when there is no row or the value is null, which turns cutting off.
    ''' </summary>
    Public Function obtenerSecuenciaCorte() As String
        ObtenerTerminal()
        Dim strSQL As String = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(341) + Replace(Me.terminal, "'", "''") + A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(501)
        Dim rs As DataTableReader = objConexion.ConsultaBD_DataTableReader(strSQL)
        Dim resultado As String = ""
        If rs.Read Then
            resultado = IIf(IsDBNull(rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(534))), "", rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(534)))
        End If
        rs.Close()
        Return resultado
    End Function

    ''' <summary>
    ''' One handler serves every key. The pressed button's Tag decides what is typed.
    ''' </summary>
    Private Sub EscribirTeclado(sender As Object, e As EventArgs) Handles bt_8.Click, Button24.Click, bt_9.Click, Button25.Click, bt_6.Click, Button26.Click, bt_5.Click, Button27.Click, bt_4.Click, Button28.Click, bt_1.Click, bt_2.Click, bt_3.Click, bt_7.Click, Button32.Click, bt_0.Click, Button33.Click, bt_ce.Click, Button11.Click, Button13.Click, Button10.Click, Button14.Click, Button9.Click, Button15.Click, Button16.Click, Button17.Click, Button5.Click, Button2.Click, Button21.Click, Button22.Click, Button34.Click, Button35.Click, Button36.Click, Button23.Click, Button29.Click, Button30.Click, Button31.Click, Button12.Click, Button8.Click, Button7.Click, Button6.Click, Button18.Click, Button19.Click, Button20.Click
        EscribirTeclado(sender)
    End Sub

    Public Sub EscribirTeclado(tecla)
        Dim teclaASCII As Integer

        If oControl IsNot Nothing Then
            ' When the whole text is selected it is replaced, not appended to. For an empty box
            ' both lengths are 0, so it is simply cleared again.
            If oControl.SelectionLength = oControl.Text.Length Then
                oControl.Text = ""
            End If

            ' Moves the caret to the end, because keys always add or remove at the end of the
            ' text.
            oControl.SelectionStart = oControl.Text.Length

            Dim boton As Button = CType(tecla, Button)
            ' When the value read by name from the tag exceeds 1, the tag is treated as a word
            ' key. Otherwise its first character is typed.
            If CallByName(boton.Tag, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(565), CallType.Get) > 1 Then
                If boton.Tag = "Esp" Then
                    ' Code 32 is appended as a character below, so the "Esp" key adds a space.
                    teclaASCII = 32
                ElseIf boton.Tag = "Borrar" Then
                    ' Code 8 removes the last character below, so both keys tagged "Borrar" act as
                    ' a removal.
                    teclaASCII = 8
                End If
            Else
                ' For a one-character tag such as "Ñ", Asc gives its code in the current code page
                ' and Chr turns it back into the same character.
                Dim ch As Char = CType(boton.Tag, Char)
                teclaASCII = Asc(ch)
            End If

            ' Errors inside the edit are ignored until On Error GoTo 0.
            On Error Resume Next
            With oControl
                If .ReadOnly = False Then
                    ' Code 8 on empty text does nothing, and code 13 is never appended. Any other
                    ' code adds one character.
                    If teclaASCII = 8 And Len(.Text) > 0 Then
                        'retroceso
                        .Text = .Text.Substring(0, Len(.Text) - 1)
                    ElseIf teclaASCII <> 8 And teclaASCII <> 13 Then
                        .Text = .Text + Chr(teclaASCII)
                    End If
                End If
            End With
            On Error GoTo 0
        End If
    End Sub

    Private Sub oControl_GotFocus(sender As Object, e As EventArgs) Handles txtUrl.GotFocus
        oControl = CType(sender, TextBox)
        ' Highlights the box with the focus colour. LostFocus restores the normal text box colour.
        txtUrl.BackColor = colorForm.ObtenerColor_Foco

    End Sub

    Private Sub oControl_LostFocus(sender As Object, e As EventArgs) Handles txtUrl.LostFocus
        txtUrl.BackColor = colorForm.ObtenercolorTextBox
    End Sub

    ''' <summary>
    ''' Encodes the address and then replaces the stored one in the database. The image is set
    ''' first, so a database error still leaves the code on screen and only shows the message.
    ''' </summary>
    Private Sub cmdGenerar_Click(sender As Object, e As EventArgs) Handles cmdGenerar.Click

        ' The blank check trims the text, but the untrimmed text is what gets encoded and saved.
        If txtUrl.Text.Trim = "" Then
            MsgBox(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(606), MsgBoxStyle.Information)
            txtUrl.Focus()
        Else
            Dim enc As New ThoughtWorks.QRCode.Codec.QRCodeEncoder
            enc.QRCodeEncodeMode = ThoughtWorks.QRCode.Codec.QRCodeEncoder.ENCODE_MODE.BYTE
            ' Each QR module is drawn 6 pixels wide, so a 25-module code becomes a 150-pixel
            ' bitmap.
            enc.QRCodeScale = 6
            ' Version 0 leaves the symbol size for the library to choose from the data length.
            enc.QRCodeVersion = 0

            enc.QRCodeBackgroundColor = Color.FromArgb(colorBlanco)
            enc.QRCodeForegroundColor = Color.FromArgb(colorNegro)

            Try
                imgQR.Image = enc.Encode(txtUrl.Text, System.Text.Encoding.UTF8)
                ' The old rows are deleted before the insert, so only the latest address is kept.
                objConexion.Delete_BD_Local(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(711), "", False, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(744))
                ' Single quotes are doubled so an address such as a'b stays inside the SQL literal
                ' as a''b.
                Dim insercion As String = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(773) + Replace(txtUrl.Text, "'", "''") + A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786)
                insercion = insercion + A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(789)
                objConexion.Insert_BD_Local(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(711), insercion, "", False, "")

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        ' Printing needs a generated image; otherwise the user gets a warning and nothing is sent.
        If IsNothing(imgQR.Image) Then
            MsgBox(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(816), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim sel As New frmSelImpresora(conexionPrincipal, strDisco, strProcesador, idioma)
        If (sel.ShowDialog() = DialogResult.OK) Then
            Dim impresora As String = sel.impresora
            Dim numCopias As Integer = sel.numCopias
            ' Zero or negative copy counts become one copy.
            If numCopias <= 0 Then numCopias = 1
            For i As Integer = 1 To numCopias
                ' Printers whose lowercased name contains this fragment are skipped entirely, with
                ' neither a page nor a cut command sent.
                If LCase(impresora).Contains(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(970)) = False Then
                    ' A new document is made for each copy, and the page handler is attached to
                    ' it.
                    Dim imprimirZENLETOR As New PrintDocument
                    imprimirZENLETOR.PrinterSettings.PrinterName = impresora
                    ' StandardPrintController prints without showing a progress dialog.
                    imprimirZENLETOR.PrintController = New StandardPrintController
                    Dim paperSource As New PaperSource
                    paperSource.SourceName = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(985) 'Para coger el alimentador de papel automático
                    paperSource.RawKind = 276
                    imprimirZENLETOR.DefaultPageSettings.PaperSource = paperSource
                    AddHandler imprimirZENLETOR.PrintPage, AddressOf imprimirZENLETOR_PrintPage
                    imprimirZENLETOR.Print()

                    ' The cut is sent after each copy, and only when the terminal has a cut
                    ' sequence.
                    If Me.secuenciaCorte.Length > 0 Then
                        CortarTicket(impresora, Me.secuenciaCorte, "")
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Also bound to imprimirDoc through Handles. Positions are in PrintableArea units, and
    ''' centring uses the picture box size, which the resizer changes, not the bitmap's own size.
    ''' </summary>
    Private Sub imprimirZENLETOR_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Handles imprimirDoc.PrintPage
        Dim font As New Font(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1018), 14, FontStyle.Bold)
        Dim centeredStringFormat As New StringFormat()
        centeredStringFormat.Alignment = StringAlignment.Center
        Dim y As Single = 0
        ' Example: a printable width of 280 and a box width of 150 give x = 140 - 75 = 65, so the
        ' image is drawn at 115 after the 50 offset.
        Dim x As Single = CType((ev.PageSettings.PrintableArea.Width / 2) - (imgQR.Width / 2), Single)
        ' The company name is drawn left-aligned at the top; centeredStringFormat is not passed to
        ' DrawString.
        ev.Graphics.DrawString(nomEmpresa, font, System.Drawing.Brushes.Black, 0, y)
        y += 40

        ev.Graphics.DrawImage(imgQR.Image, x + 50, y)
        ' The next text line goes below the box height plus 60, even if the bitmap is taller than
        ' the box.
        y = y + imgQR.Height
        y += 60

        ev.Graphics.DrawString(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1035), font, System.Drawing.Brushes.Black, 0, y)
        font.Dispose()
        centeredStringFormat.Dispose()

    End Sub
    ''' <summary>
    ''' Turns a separated list of up to five numbers into raw bytes sent to the printer. Fields
    ''' beyond the fifth are ignored.
    ''' </summary>
    Public Sub CortarTicket(impresora As String, secuencia As String, puerto As String)
        Dim codEsc As String = ""
        Dim codCut0 As String = ""
        Dim codCut1 As String = ""
        Dim codCut2 As String = ""
        Dim codCut3 As String = ""

        If UBound(Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))) >= 0 Then codEsc = Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))(0)
        If UBound(Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))) >= 1 Then codCut0 = Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))(1)
        If UBound(Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))) >= 2 Then codCut1 = Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))(2)
        If UBound(Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))) >= 3 Then codCut2 = Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))(3)
        If UBound(Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))) >= 4 Then codCut3 = Split(secuencia, A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(786))(4)

        ' Missing or non-numeric fields give Val 0, so Chr(0) is sent in their place. For fields
        ' 10, 20 and 30 the bytes are 10, 20, 30, 0, 0.
        RawPrinterHelper.SendStringToPrinter(impresora, Chr(Val(codEsc)) + Chr(Val(codCut0)) + Chr(Val(codCut1)) + Chr(Val(codCut2)) + Chr(Val(codCut3)))
    End Sub

    Private Sub bt_salir_obs_Click(sender As Object, e As EventArgs) Handles bt_salir_obs.Click
        ' Clearing the shared instance makes Instance build a fresh form next time.
        instancia = Nothing
        Me.Close()
    End Sub

    Private Sub frmPrincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Also cleared here for closes that do not go through the Volver button.
        instancia = Nothing
    End Sub

    Private Sub txtUrl_TextChanged(sender As Object, e As EventArgs) Handles txtUrl.TextChanged
        ' The buttons and hint appear at 3 or more characters and stay visible if the text later
        ' gets shorter.
        If txtUrl.Text.Length >= 3 Then
            cmdGenerar.Visible = True
            cmdImprimir.Visible = True
            lblGenerica.Visible = True
        End If
    End Sub

    Private Sub pic_icono_Click(sender As Object, e As EventArgs) Handles pic_icono.Click
        ' Shows the running assembly name when the icon is clicked.
        lblDll.Text = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
        lblDll.Visible = True
    End Sub

    Private Shared instancia As frmPrincipal
    ''' <summary>
    ''' Returns the existing form when there is one, only activating it; the arguments are then
    ''' ignored and it keeps its original connection and language.
    ''' </summary>
    Public Shared ReadOnly Property Instance(ByVal conexion As OleDbConnection, ByVal disco As String, ByVal proc As String, ByVal idiomaTrad As String) As frmPrincipal
        Get
            If instancia Is Nothing Then
                instancia = New frmPrincipal(conexion, disco, proc, idiomaTrad)
            Else
                instancia.Activate()
            End If
            Return instancia
        End Get
    End Property
#Region "Ponemos el form al tamaño correcto"


    ''' <summary>
    ''' Builds the controls, so it must run exactly once per instance and before any control is
    ''' touched. Each constructor calls it.
    ''' </summary>
    Public Sub lanzarPrincipal()
        'redimensionamos el tamaño del formulario
        InitializeComponent()
        colorForm.ColorearFormulario(Me)
        ' Reads the stored design dimensions into anchoAnterior and altoAnterior, then scales
        ' every control from them to the current form size.
        redimensionador.ObtenerDimensiones(anchoAnterior, altoAnterior)
        redimensionador.CambiarTamaño(Me, Me.Width, Me.Height, anchoAnterior, altoAnterior, True)
        ' The scaled size becomes the baseline for the next manual resize.
        anchoAnterior = Me.Width
        altoAnterior = Me.Height
        TraducirPantalla()
        colorforecolor = colorForm.Obtenercolorletra()
    End Sub

    Private Sub TraducirPantalla()
        ' Translation runs only when the language differs from the default code that the
        ' parameterless constructor also uses.
        If Me.idioma <> A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1038) Then
            'Si el idioma de NORLARIX es diferente al español, traducimos
            Me.traduce = New Idiomas
            Me.traduce.TraducirFormulario(conexionPrincipal, Me)
        End If
    End Sub
#End Region

    Public Sub AbroConexionInformes()
        Dim cadenaConexion As String = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1059)
        conexionInformes = New OleDbConnection(cadenaConexion)
    End Sub


    ''' <summary>
    ''' Replaces conexionPrincipal with one built from the chosen file path. An open failure is
    ''' swallowed, leaving the new connection closed.
    ''' </summary>
    Private Sub cmdAbrir_Click()

        Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()

        openFileDialog1.Title = "Selecciona la BBDD de NORLARIX"
        openFileDialog1.InitialDirectory = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1298)
        openFileDialog1.Filter = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1339)
        ' FilterIndex is 1-based, so this preselects the second filter entry.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try

                Dim fichero As String
                fichero = openFileDialog1.FileName

                If fichero.Length > 0 Then

                    Dim cs As String = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1400) & fichero
                    conexionPrincipal = New OleDbConnection(cs)
                    Try
                        conexionPrincipal.Open()
                    Catch ex As Exception
                    End Try
                End If
            Catch Ex As Exception
                MessageBox.Show(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1493) + Ex.Message)
            End Try
        Else
        End If


    End Sub

    ''' <summary>
    ''' Takes the file name from the connection's DataSource, keeps the text before the first
    ''' separator and uppercases it.
    ''' </summary>
    Public Function obtenerNombreBD() As String
        Return UCase(Split(System.IO.Path.GetFileName(conexionPrincipal.DataSource), A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1035))(0))
    End Function

    ''' <summary>
    ''' Reads the two identifiers from a database in the application's startup folder. Both stay
    ''' empty when the query returns no row, and an open failure propagates to the constructor.
    ''' </summary>
    Public Sub ObtenerDisco_Procesador(ByRef disco As String, ByRef procesador As String)
        disco = ""
        procesador = ""
        Dim strConn As String = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1400) + Application.StartupPath + A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1600)
        Dim conexionLocal As OleDbConnection = New OleDbConnection(strConn)
        conexionLocal.Open()
        Try
            Dim bdLocal As ConexionBD = New ConexionBD(conexionLocal)
            Dim rs As DataTableReader = bdLocal.ConsultaBD_DataTableReader(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1631))
            If rs.Read Then
                disco = rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1692))
                procesador = rs(A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(1703))
            End If
        Finally
            ' The connection is closed here, also when a value fails to convert, so only the
            ' values read are kept.
            conexionLocal.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Records the starting size, which ResizeEnd uses as the origin for scaling.
    ''' </summary>
    Private Sub frmPrincipal_ResizeBegin(sender As Object, e As EventArgs) Handles MyBase.ResizeBegin
        anchoAnterior = Me.Width
        altoAnterior = Me.Height
    End Sub

    Private Sub frmPrincipal_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
        Dim anchoNuevo As Double = Me.Width
        Dim altoNuevo As Double = Me.Height
        ' Puts the old size back before scaling, so the resizer works from the recorded size. For
        ' example, dragging from 1008 to 1260 wide hands it 1008 and 1260.
        Me.Width = anchoAnterior
        Me.Height = altoAnterior
        redimensionador.CambiarTamaño(Me, anchoAnterior, altoAnterior, anchoNuevo, altoNuevo, True)
        ' The resized dimensions become the origin for the next drag.
        anchoAnterior = Me.Width
        altoAnterior = Me.Height
    End Sub

    Private Sub frmPrincipal_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

    End Sub

    Private Sub tmrIdiomas_Tick(sender As Object, e As EventArgs) Handles tmrIdiomas.Tick
        ' Disables itself on its first tick, so each enabling produces at most one tick.
        tmrIdiomas.Enabled = False
    End Sub

End Class
