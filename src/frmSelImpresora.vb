' Lets the user pick one installed printer and a copy count on a touch screen, then hands both
' back through the impresora and numCopias properties with DialogResult OK. Either constructor
' gathers the database connection, drive and processor strings and language, then calls
' lanzarPrincipal, which builds the controls and applies colours, size and translation. On Load,
' each installed printer becomes a button in the touch panel, and clicking one stores its name.
' The on-screen keypad writes into whichever text box last got focus (only txtCopias here) through
' EscribirTeclado.
Imports PanelTactil
Imports System.Drawing.Printing

Public Class frmSelImpresora
    Private conexionPrincipal As OleDb.OleDbConnection
    Private conexionInformes As OleDb.OleDbConnection
    Private redimen As Utilidades.Redimensionar
    Private colorForm As Utilidades.Colorear
    Private disco As String
    Private procesador As String
    Private anchoform As Double
    Private altoform As Double
    Private idioma As String
    Private discoProcesador As String
    Private nameBD As String
    Private tablaTraduccion As Utilidades.Idiomas
    Private colorFondo As Color
    Private colorLetra As Color
    Private estacionTrabajo As String = "ESTACION"
    Private vieneDeClub As Boolean = False
    Public Property impresora As String = ""
    Public Property numCopias As Integer
    Friend WithEvents objPanel_impresoras As ObjetoPanel
    Private Shared _instance As frmSelImpresora
    Private comprobaciones As Utilidades.Comprobaciones = New Utilidades.Comprobaciones

    ''' <summary>
    ''' Shared single instance: the first call builds the form with the given arguments, and later
    ''' calls ignore their arguments and only bring the existing form to the front.
    ''' </summary>
    Public Shared ReadOnly Property Instance(ByVal conexion As OleDb.OleDbConnection, disco As String, proc As String, idiomaTrad As String) As frmSelImpresora
        Get
            If _instance Is Nothing Then
                _instance = New frmSelImpresora(conexion, disco, proc, idiomaTrad)
            Else
                _instance.Activate()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' colorForm, redimen and objConexion are assigned before lanzarPrincipal because it uses the
    ''' first two at once. The connection-string test is case-insensitive via LCase, and a match on
    ''' either substring switches the workstation to "HP".
    ''' </summary>
    Public Sub New(conexion As OleDb.OleDbConnection, disco As String, proc As String, idiomaTrad As String)
        conexionPrincipal = conexion
        objConexion = New Utilidades.ConexionBD(conexionPrincipal)
        Me.disco = disco
        Me.procesador = proc
        Me.colorForm = New Utilidades.Colorear(conexionPrincipal, Me.disco, Me.procesador, System.Reflection.Assembly.GetExecutingAssembly().GetName().Name + "." + Me.GetType().ToString())
        Me.redimen = New Utilidades.Redimensionar(conexionPrincipal, Me.disco, Me.procesador)
        Me.idioma = idiomaTrad
        discoProcesador = Me.disco + Me.procesador
        AbroConexionInformes()
        nameBD = obtenerNombreBD()
        lanzarPrincipal()
        If LCase(objConexion._conexion.ConnectionString).Contains("hpdb18") Or LCase(objConexion._conexion.ConnectionString).Contains("desarrollo") Then
            vieneDeClub = True
            estacionTrabajo = "HP"
        End If
    End Sub

    ''' <summary>
    ''' Builds everything from local databases instead of taking a caller's connection. Disk and
    ''' processor come from the startup-folder database before the colour and resize helpers are
    ''' created, since both take them as arguments.
    ''' </summary>
    Public Sub New()
        ObtenerDisco_Procesador(Me.disco, Me.procesador)
        objConexion = Utilidades.ConexionBD.AbrirConexion
        conexionPrincipal = objConexion._conexion
        redimen = New Utilidades.Redimensionar(conexionPrincipal, Me.disco, Me.procesador)
        Me.colorForm = New Utilidades.Colorear(conexionPrincipal, Me.disco, Me.procesador, System.Reflection.Assembly.GetExecutingAssembly().GetName().Name + "." + Me.GetType().ToString())
        discoProcesador = Me.disco + Me.procesador
        AbroConexionInformes()
        nameBD = obtenerNombreBD()
        Me.idioma = "ES"
        Dim dt As DataTableReader
        dt = objConexion.ConsultaBD_DataTableReader("select idIdioma from configuracion")
        ' Language stays "ES" when configuracion has no row or idIdioma is null; otherwise the
        ' first row's value is used.
        If dt.Read Then
            Me.idioma = IIf(IsDBNull(dt("idIdioma")), "ES", dt("idIdioma"))
        End If
        lanzarPrincipal()
        If LCase(objConexion._conexion.ConnectionString).Contains("hpdb18") Or LCase(objConexion._conexion.ConnectionString).Contains("desarrollo") Then
            vieneDeClub = True
            estacionTrabajo = "HP"
        End If
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because colouring, resizing and translation all work on
    ''' the controls it creates.
    ''' </summary>
    Public Sub lanzarPrincipal()
        InitializeComponent()
        colorForm.ColorearFormulario(Me)
        redimen.ObtenerDimensiones(Me.anchoform, Me.altoform)
        ' Scales the form from its designer size to the dimensions just read; the two fields are
        ' then overwritten with the resulting size so the next ResizeEnd starts from it.
        redimen.CambiarTamaño(Me, Me.Width, Me.Height, Me.anchoform, Me.altoform, True)
        Me.anchoform = Me.Width
        Me.altoform = Me.Height
        traducirFormulario()
        colorLetra = colorForm.Obtenercolorletra
    End Sub

    Private Sub traducirFormulario()
        ' Designer texts are Spanish, so the translation table is loaded and applied only for
        ' other languages.
        If Not idioma = "ES" Then
            tablaTraduccion = New Utilidades.Idiomas
            tablaTraduccion.TraducirFormulario(conexionPrincipal, Me)
        End If
    End Sub

    Sub AbroConexionInformes()
        Dim strCon As String
        strCon = "Provider = Microsoft.ACE.OLEDB.12.0;Data Source = Hosteleria.mdb"
        ' Only builds the connection; nothing here opens it.
        conexionInformes = New OleDb.OleDbConnection(strCon)
    End Sub

    Private Sub AbroBDExterna()
        Dim dlgAbrir As OpenFileDialog = New OpenFileDialog
        Dim sFichero As String
        dlgAbrir.Title = "Seleccione un archivo"
        dlgAbrir.InitialDirectory = "c:\General"
        dlgAbrir.Filter = "Archivos access (*.MDB)|*.MDB"
        dlgAbrir.FilterIndex = 2
        dlgAbrir.RestoreDirectory = True
        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            Try
                sFichero = dlgAbrir.FileName
                If sFichero.Length > 0 Then
                    Dim connString As String = "Provider = Microsoft.ACE.OLEDB.12.0;Data Source = " & sFichero
                    'Create the COnnection to the Access Database
                    conexionPrincipal = New OleDb.OleDbConnection(connString)
                    Try
                        conexionPrincipal.Open()
                    Catch ex As Exception
                    End Try
                End If
            Catch exp As Exception
                MessageBox.Show("Error al acceder al archivo elegido." & exp.Message)
            End Try
        Else
        End If
    End Sub

    Public Function obtenerNombreBD() As String
        ' Keeps the file name up to its first dot and upper-cases it, e.g.
        ' "C:\Datos\Hosteleria.mdb" gives "HOSTELERIA".
        Return UCase(Split(IO.Path.GetFileName(conexionPrincipal.DataSource), ".")(0))
    End Function

    Public Sub ObtenerDisco_Procesador(ByRef disco As String, ByRef procesador As String)
        ' Both outputs are cleared first, so they stay empty when TablaPrincipal has no row;
        ' otherwise the first row's values are used.
        disco = ""
        procesador = ""
        Dim cadenaConexionLocal As String = "Provider = Microsoft.ACE.OLEDB.12.0;Data Source = " & Application.StartupPath & "\Hosteleria.mdb"
        Dim conexionLocal As OleDb.OleDbConnection = New OleDb.OleDbConnection(cadenaConexionLocal)
        conexionLocal.Open()
        Try
            Dim bdLocal As Utilidades.ConexionBD = New Utilidades.ConexionBD(conexionLocal)
            Dim dt As DataTableReader
            dt = bdLocal.ConsultaBD_DataTableReader("select discoUSB, ProcesadorCPU from TablaPrincipal")
            If dt.Read Then
                disco = dt("discoUSB")
                procesador = dt("ProcesadorCPU")
            End If
        Finally
            conexionLocal.Close()
        End Try
    End Sub

    Private Sub frmSelImpresora_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin
        ' Records the size before the drag so ResizeEnd can scale from it.
        anchoform = Me.Width
        altoform = Me.Height
    End Sub

    Private Sub frmSelImpresora_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        ' The new size becomes the target. The form is put back to its old size and CambiarTamaño
        ' scales from old to new; e.g. dragging from 1008x729 to 1200x729 restores 1008 wide, then
        ' calls CambiarTamaño(Me, 1008, 729, 1200, 729, True).
        Dim anchoNuevo As Double = Me.Width
        Dim altoNuevo As Double = Me.Height
        Me.Width = anchoform
        Me.Height = altoform
        redimen.CambiarTamaño(Me, anchoform, altoform, anchoNuevo, altoNuevo, True)
        anchoform = Me.Width
        altoform = Me.Height
    End Sub

    Private Sub frmSelImpresora_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    Private Sub tmrIdiomas_Tick(sender As Object, e As EventArgs) Handles tmrIdiomas.Tick
        ' Stops the timer after its first tick, so the handler acts at most once per start.
        tmrIdiomas.Enabled = False
    End Sub

    Private objConexion As Utilidades.ConexionBD
    ''' <summary>
    ''' Carga las impresoras del sistema.
    ''' </summary>
    Private Sub frmSelImpresora_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Replaces the wrapper built in the constructor with a new one over conexionPrincipal.
        objConexion = New Utilidades.ConexionBD(conexionPrincipal)

        CargarImpresoras()

    End Sub

    ''' <summary>
    ''' Cargamos el listado de impresoras.
    ''' </summary>
    ''' 
    Public Sub CargarImpresoras()
        ' index counts printers so that background colours cycle through four values; e.g. the
        ' sixth printer (index 5) gets 5 Mod 4 = 1.
        Dim index As Integer = 0
        Dim lstImpresoras As New List(Of Object)
        For Each nombreImpresora As Object In PrinterSettings.InstalledPrinters

            Dim ColorFondoPanel As Color

            Dim posColor = index Mod 4

            ColorFondoPanel = cargarColorDefecto(posColor)

            ' The printer name is both the stored value and the button text; no image is given, so
            ' CrearObjetoPanel skips image loading.
            objPanel_impresoras = CrearObjetoPanel(nombreImpresora.ToString(), nombreImpresora.ToString, "", colorForm.ObtenerColor_MarcoBoton, Color.Black, ColorFondoPanel, Color.Transparent, "", False)

            ' Each new panel object gets its own handler, so a click on any printer reaches
            ' objPanel_impresoras_Click even though the field keeps only the last object created.
            AddHandler objPanel_impresoras.ClickBoton, AddressOf objPanel_impresoras_Click

            lstImpresoras.Add(objPanel_impresoras)

            index = index + 1
        Next

        ' The whole list goes to the touch panel at once; with no installed printers it receives
        ' an empty list.
        PanelTactilImpresoras.MostrarLista(lstImpresoras)

    End Sub

    Private Sub objPanel_impresoras_Click(sender As Object, objeto As PanelTactil.ObjetoPanel)
        If Not objeto Is Nothing Then
            ' Valor holds the printer name set in CargarImpresoras; it becomes the selection
            ' checked by cmdImprimir and is shown in the label. A null object leaves the previous
            ' choice unchanged.
            impresora = objeto.Valor
            lblImpresora.Text = impresora
        End If

    End Sub

    Public Function cargarColorDefecto(indice As Object) As Color
        Dim color As Color
        ' Only 0 to 3 are handled; any other value returns the default Color, which
        ' CrearObjetoPanel turns into Transparent because it is empty.
        Select Case indice
            Case 0

                color = Color.FromArgb(-32768)
            Case 1

                color = Color.FromArgb(-16744448)
            Case 2

                color = Color.FromArgb(-65408)
            Case 3

                color = Color.FromArgb(-16744193)
        End Select
        Return color
    End Function

    Public Function CrearObjetoPanel(ByVal Valor As Object,
                                     ByVal TextoBoton As String,
                                     ByVal imagen As String,
                                     ByVal ColorMarcoBoton As Color,
                                     ByVal ColorLetra As Color,
                                     ByVal ColorBoton As Color,
                                     ByVal ColorFondoLabel As Color,
                                     Optional ByVal textolabel As String = "",
                                     Optional ByVal visibleLabel As Boolean = False,
                                     Optional ByVal TamañoLetraBoton As Single = 9,
                                     Optional ByVal TipoLetra As FontStyle = FontStyle.Regular,
                                     Optional ByVal ColorLabel As Boolean = False, Optional ByVal MargenBotonesMesas As Boolean = False) _
                                     As ObjetoPanel
        Dim objeto_panel As New ObjetoPanel()

        objeto_panel.VisibleLabel = visibleLabel

        ' An image is loaded only when a name is given and the file exists in the startup folder;
        ' otherwise the object shows no picture.
        If imagen.Length > 0 Then
            If System.IO.File.Exists(Application.StartupPath & "\" & imagen) Then
                ' Cargar imagen
                objeto_panel.ImagenPictureBox = System.Drawing.Image.FromFile(Application.StartupPath & "\" & imagen)
                objeto_panel.MostrarImagen = True

            End If
        End If

        ' Empty colours fall back to defaults: transparent button, black text, black frame.
        If ColorBoton.IsEmpty Then
            objeto_panel.ColorBoton = Color.Transparent
        Else
            objeto_panel.ColorBoton = ColorBoton
        End If
        objeto_panel.AlineacionTextoLabel = ContentAlignment.MiddleCenter
        If ColorLetra.IsEmpty Then
            objeto_panel.ColorLetraLabel = Color.Black
        Else
            objeto_panel.ColorLetraLabel = ColorLetra
        End If

        ' Button text uses the same colour as the label text after its default has been applied.
        objeto_panel.ColorLetraBoton = objeto_panel.ColorLetraLabel

        objeto_panel.ModoTamañoImagenPictureBox = PictureBoxSizeMode.StretchImage
        If ColorMarcoBoton.IsEmpty Then
            objeto_panel.ColorMarcoBoton = Color.Black
        Else
            objeto_panel.ColorMarcoBoton = ColorMarcoBoton
        End If

        objeto_panel.TextoLabel = textolabel
        objeto_panel.ColorFondoLabel = ColorFondoLabel
        objeto_panel.FuenteTextoBoton = New System.Drawing.Font("Microsoft Sans Serif", TamañoLetraBoton, TipoLetra)
        objeto_panel.TextoBoton = TextoBoton
        objeto_panel.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        objeto_panel.Valor = Valor

        Return objeto_panel

    End Function

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        ' Comprobamos que hay impresora seleccionada
        If impresora.Length > 0 And txtCopias.Text.Length > 0 Then
            ' Una vez seleccionada entonces se imprime la etiqueta
            numCopias = txtCopias.Text
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox("Seleccione la impresora", MsgBoxStyle.Information, "Impresoras")
        End If
    End Sub

    ''' <summary>
    ''' Target text box for the on-screen keypad; set only on focus, so keypad presses do nothing
    ''' until txtCopias has had focus once.
    ''' </summary>
    Dim txtTemp As TextBox
    Private Sub txtCopias_GotFocus(sender As Object, e As EventArgs) Handles _
        txtCopias.GotFocus
        txtTemp = sender
        ' Highlights the box while it has focus; LostFocus restores the normal text box colour.
        txtCopias.BackColor = colorForm.ObtenerColor_Foco
    End Sub

    Private Sub txtCopias_LostFocus(sender As Object, e As EventArgs) Handles _
            txtCopias.LostFocus
        txtCopias.BackColor = colorForm.ObtenercolorTextBox
    End Sub

    Public Sub EscribirTeclado(tecla As Object)
        Dim codigoAscii As Integer

        If Not txtTemp Is Nothing Then
            ' When the whole text is selected, a key press replaces it instead of appending; e.g.
            ' "1" fully selected, then pressing 5, gives "5".
            If txtTemp.SelectionLength = txtTemp.Text.Length Then
                txtTemp.Text = ""
            End If

            ' Moves the caret to the end, since characters are always appended there.
            txtTemp.SelectionStart = txtTemp.Text.Length

            Dim boton As Button = tecla
            Dim caracter As Char

            ' Every keypad Tag set in the designer is one character long; the clear key "x" is
            ' taken here too, so that it removes a character instead of being filtered as a digit.
            If boton.Tag.Length > 1 Or boton.Tag = "x" Then
                ' Comprobamos que es un caracter alfabetico o un punto.
                If boton.Tag = "x" Then
                    codigoAscii = 8
                ElseIf boton.Tag = "." Then
                    codigoAscii = 32
                End If
            Else
                caracter = boton.Tag
                ' Keys for txtCopias pass through the same digit check as typed keys in
                ' txtCopias_Keypress.
                Select Case txtTemp.Name
                    Case "txtCopias"
                        caracter = comprobaciones.textoSoloNumeros(boton.Tag)
                End Select
                codigoAscii = Asc(caracter)
            End If

            ' Any error while editing the text is ignored, and normal error handling resumes after
            ' the edit.
            On Error Resume Next ' si se produce un error, lo ignora.

            If txtTemp.ReadOnly = False Then
                ' Code 8 removes the last character when there is one; any other code except 8 and
                ' 13 is appended as its character.
                If codigoAscii = 8 And Len(txtTemp.Text) > 0 Then
                    txtTemp.Text = txtTemp.Text.Substring(0, Len(txtTemp.Text) - 1)
                Else
                    If Not codigoAscii = 8 And Not codigoAscii = 13 Then
                        txtTemp.Text = txtTemp.Text & Chr(codigoAscii)
                    End If
                End If
            End If
            On Error GoTo 0
        End If
    End Sub

    Private Sub txtCopias_Keypress(sender As Object, e As KeyPressEventArgs) Handles _
        txtCopias.KeyPress
        ' Typed keys are filtered the same way as keypad keys for this box.
        e.KeyChar = comprobaciones.textoSoloNumeros(e.KeyChar)
    End Sub

    Private Sub Button_Click(sender As Object, e As EventArgs) Handles Button30.Click, Button29.Click,
        bt_9.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click,
        Button36.Click, Button35.Click, Button34.Click, Button33.Click, Button32.Click, Button31.Click,
        Button28.Click, Button27.Click, Button26.Click, Button25.Click, Button24.Click, Button23.Click,
        Button22.Click, Button21.Click, Button20.Click, Button19.Click, Button18.Click, Button17.Click,
        Button16.Click, Button15.Click, Button14.Click, Button13.Click, Button12.Click, Button11.Click,
        Button10.Click, bt_ce.Click, bt_8.Click, bt_7.Click, bt_6.Click, bt_5.Click,
        bt_4.Click, bt_3.Click, bt_2.Click, bt_1.Click, bt_0.Click, Button2.Click

        ' All keypad buttons share this handler; the sender is the button, and its Tag supplies
        ' the character.
        EscribirTeclado(sender)

    End Sub

    Private Sub bt_salir_obs_Click(sender As Object, e As EventArgs) Handles _
        bt_salir_obs.Click
        ' Setting DialogResult on a form shown with ShowDialog closes it, and the caller sees
        ' Cancel.
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
