<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.PanelFondo = New System.Windows.Forms.Panel()
        Me.lblGenerica = New System.Windows.Forms.Label()
        Me.imgQR = New System.Windows.Forms.PictureBox()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.cmdGenerar = New System.Windows.Forms.Button()
        Me.txtUrl = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bt_salir_obs = New System.Windows.Forms.Button()
        Me.PanelTeclado = New System.Windows.Forms.Panel()
        Me.bt_4 = New System.Windows.Forms.Button()
        Me.bt_1 = New System.Windows.Forms.Button()
        Me.bt_7 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.bt_8 = New System.Windows.Forms.Button()
        Me.bt_5 = New System.Windows.Forms.Button()
        Me.bt_2 = New System.Windows.Forms.Button()
        Me.bt_9 = New System.Windows.Forms.Button()
        Me.bt_6 = New System.Windows.Forms.Button()
        Me.bt_3 = New System.Windows.Forms.Button()
        Me.bt_0 = New System.Windows.Forms.Button()
        Me.bt_ce = New System.Windows.Forms.Button()
        Me.SeparacionH1 = New System.Windows.Forms.Panel()
        Me.LocucionVoz1 = New LocucionVoz.LocucionVoz()
        Me.pic_icono = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tmrIdiomas = New System.Windows.Forms.Timer(Me.components)
        Me.dlImprimir = New System.Windows.Forms.PrintDialog()
        Me.imprimirDoc = New System.Drawing.Printing.PrintDocument()
        Me.lblDll = New System.Windows.Forms.Label()
        Me.PanelFondo.SuspendLayout()
        CType(Me.imgQR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTeclado.SuspendLayout()
        Me.SeparacionH1.SuspendLayout()
        CType(Me.pic_icono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelFondo
        '
        Me.PanelFondo.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PanelFondo.Controls.Add(Me.lblDll)
        Me.PanelFondo.Controls.Add(Me.lblGenerica)
        Me.PanelFondo.Controls.Add(Me.imgQR)
        Me.PanelFondo.Controls.Add(Me.cmdImprimir)
        Me.PanelFondo.Controls.Add(Me.cmdGenerar)
        Me.PanelFondo.Controls.Add(Me.txtUrl)
        Me.PanelFondo.Controls.Add(Me.Label4)
        Me.PanelFondo.Controls.Add(Me.Label1)
        Me.PanelFondo.Controls.Add(Me.bt_salir_obs)
        Me.PanelFondo.Controls.Add(Me.PanelTeclado)
        Me.PanelFondo.Controls.Add(Me.SeparacionH1)
        Me.PanelFondo.Location = New System.Drawing.Point(0, 0)
        Me.PanelFondo.Name = "PanelFondo"
        Me.PanelFondo.Size = New System.Drawing.Size(1040, 729)
        Me.PanelFondo.TabIndex = 0
        '
        'lblGenerica
        '
        Me.lblGenerica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenerica.Location = New System.Drawing.Point(156, 446)
        Me.lblGenerica.Name = "lblGenerica"
        Me.lblGenerica.Size = New System.Drawing.Size(697, 24)
        Me.lblGenerica.TabIndex = 376
        Me.lblGenerica.Text = "Introduce la Url deseada o bien selecciona una predefinida pulsando sobre la flech" & "a"
        Me.lblGenerica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGenerica.Visible = False
        '
        'imgQR
        '
        Me.imgQR.BackColor = System.Drawing.Color.White
        Me.imgQR.Location = New System.Drawing.Point(429, 264)
        Me.imgQR.Name = "imgQR"
        Me.imgQR.Size = New System.Drawing.Size(150, 111)
        Me.imgQR.TabIndex = 375
        Me.imgQR.TabStop = False
        '
        'cmdImprimir
        '
        Me.cmdImprimir.BackColor = System.Drawing.SystemColors.Control
        Me.cmdImprimir.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImprimir.ForeColor = System.Drawing.Color.Black
        Me.cmdImprimir.Image = CType(resources.GetObject("cmdImprimir.Image"), System.Drawing.Image)
        Me.cmdImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(246, 390)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(516, 53)
        Me.cmdImprimir.TabIndex = 372
        Me.cmdImprimir.Text = "Imprimir c&ódigo QR"
        Me.cmdImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdImprimir.UseVisualStyleBackColor = False
        Me.cmdImprimir.Visible = False
        '
        'cmdGenerar
        '
        Me.cmdGenerar.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGenerar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGenerar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGenerar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGenerar.ForeColor = System.Drawing.Color.Black
        Me.cmdGenerar.Image = CType(resources.GetObject("cmdGenerar.Image"), System.Drawing.Image)
        Me.cmdGenerar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdGenerar.Location = New System.Drawing.Point(246, 196)
        Me.cmdGenerar.Name = "cmdGenerar"
        Me.cmdGenerar.Size = New System.Drawing.Size(516, 53)
        Me.cmdGenerar.TabIndex = 368
        Me.cmdGenerar.Text = "Generar código QR"
        Me.cmdGenerar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdGenerar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdGenerar.UseVisualStyleBackColor = False
        Me.cmdGenerar.Visible = False
        '
        'txtUrl
        '
        Me.txtUrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUrl.Location = New System.Drawing.Point(246, 159)
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.Size = New System.Drawing.Size(516, 31)
        Me.txtUrl.TabIndex = 366
        Me.txtUrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(246, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(516, 29)
        Me.Label4.TabIndex = 365
        Me.Label4.Text = "URL"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1002, 29)
        Me.Label1.TabIndex = 363
        Me.Label1.Text = "GENERACIÓN Y TRATAMIENTO DE CÓDIGOS QR"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_salir_obs
        '
        Me.bt_salir_obs.BackColor = System.Drawing.SystemColors.Control
        Me.bt_salir_obs.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt_salir_obs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_salir_obs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_salir_obs.ForeColor = System.Drawing.Color.Black
        Me.bt_salir_obs.Image = CType(resources.GetObject("bt_salir_obs.Image"), System.Drawing.Image)
        Me.bt_salir_obs.Location = New System.Drawing.Point(801, 473)
        Me.bt_salir_obs.Name = "bt_salir_obs"
        Me.bt_salir_obs.Size = New System.Drawing.Size(195, 48)
        Me.bt_salir_obs.TabIndex = 362
        Me.bt_salir_obs.Text = "&Volver"
        Me.bt_salir_obs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_salir_obs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bt_salir_obs.UseVisualStyleBackColor = False
        '
        'PanelTeclado
        '
        Me.PanelTeclado.Controls.Add(Me.bt_4)
        Me.PanelTeclado.Controls.Add(Me.bt_1)
        Me.PanelTeclado.Controls.Add(Me.bt_7)
        Me.PanelTeclado.Controls.Add(Me.Button24)
        Me.PanelTeclado.Controls.Add(Me.Button25)
        Me.PanelTeclado.Controls.Add(Me.Button26)
        Me.PanelTeclado.Controls.Add(Me.Button27)
        Me.PanelTeclado.Controls.Add(Me.Button28)
        Me.PanelTeclado.Controls.Add(Me.Button32)
        Me.PanelTeclado.Controls.Add(Me.Button33)
        Me.PanelTeclado.Controls.Add(Me.Button11)
        Me.PanelTeclado.Controls.Add(Me.Button13)
        Me.PanelTeclado.Controls.Add(Me.Button10)
        Me.PanelTeclado.Controls.Add(Me.Button14)
        Me.PanelTeclado.Controls.Add(Me.Button9)
        Me.PanelTeclado.Controls.Add(Me.Button15)
        Me.PanelTeclado.Controls.Add(Me.Button16)
        Me.PanelTeclado.Controls.Add(Me.Button17)
        Me.PanelTeclado.Controls.Add(Me.Button5)
        Me.PanelTeclado.Controls.Add(Me.Button2)
        Me.PanelTeclado.Controls.Add(Me.Button21)
        Me.PanelTeclado.Controls.Add(Me.Button22)
        Me.PanelTeclado.Controls.Add(Me.Button34)
        Me.PanelTeclado.Controls.Add(Me.Button35)
        Me.PanelTeclado.Controls.Add(Me.Button36)
        Me.PanelTeclado.Controls.Add(Me.Button23)
        Me.PanelTeclado.Controls.Add(Me.Button29)
        Me.PanelTeclado.Controls.Add(Me.Button30)
        Me.PanelTeclado.Controls.Add(Me.Button31)
        Me.PanelTeclado.Controls.Add(Me.Button12)
        Me.PanelTeclado.Controls.Add(Me.Button8)
        Me.PanelTeclado.Controls.Add(Me.Button7)
        Me.PanelTeclado.Controls.Add(Me.Button6)
        Me.PanelTeclado.Controls.Add(Me.Button18)
        Me.PanelTeclado.Controls.Add(Me.Button19)
        Me.PanelTeclado.Controls.Add(Me.Button20)
        Me.PanelTeclado.Controls.Add(Me.bt_8)
        Me.PanelTeclado.Controls.Add(Me.bt_5)
        Me.PanelTeclado.Controls.Add(Me.bt_2)
        Me.PanelTeclado.Controls.Add(Me.bt_9)
        Me.PanelTeclado.Controls.Add(Me.bt_6)
        Me.PanelTeclado.Controls.Add(Me.bt_3)
        Me.PanelTeclado.Controls.Add(Me.bt_0)
        Me.PanelTeclado.Controls.Add(Me.bt_ce)
        Me.PanelTeclado.Location = New System.Drawing.Point(2, 527)
        Me.PanelTeclado.Name = "PanelTeclado"
        Me.PanelTeclado.Size = New System.Drawing.Size(1038, 199)
        Me.PanelTeclado.TabIndex = 361
        '
        'bt_4
        '
        Me.bt_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_4.Image = CType(resources.GetObject("bt_4.Image"), System.Drawing.Image)
        Me.bt_4.Location = New System.Drawing.Point(763, 73)
        Me.bt_4.Name = "bt_4"
        Me.bt_4.Size = New System.Drawing.Size(60, 60)
        Me.bt_4.TabIndex = 267
        Me.bt_4.Tag = "4"
        Me.bt_4.UseVisualStyleBackColor = True
        '
        'bt_1
        '
        Me.bt_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_1.Image = CType(resources.GetObject("bt_1.Image"), System.Drawing.Image)
        Me.bt_1.Location = New System.Drawing.Point(763, 132)
        Me.bt_1.Name = "bt_1"
        Me.bt_1.Size = New System.Drawing.Size(60, 60)
        Me.bt_1.TabIndex = 268
        Me.bt_1.Tag = "1"
        Me.bt_1.UseVisualStyleBackColor = True
        '
        'bt_7
        '
        Me.bt_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_7.Image = CType(resources.GetObject("bt_7.Image"), System.Drawing.Image)
        Me.bt_7.Location = New System.Drawing.Point(763, 14)
        Me.bt_7.Name = "bt_7"
        Me.bt_7.Size = New System.Drawing.Size(60, 60)
        Me.bt_7.TabIndex = 271
        Me.bt_7.Tag = "7"
        Me.bt_7.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(203, 132)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(60, 60)
        Me.Button24.TabIndex = 305
        Me.Button24.Tag = "["
        Me.Button24.Text = "["
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(22, 14)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(60, 60)
        Me.Button25.TabIndex = 304
        Me.Button25.Tag = "º"
        Me.Button25.Text = "º"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(144, 132)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(60, 60)
        Me.Button26.TabIndex = 303
        Me.Button26.Tag = "]"
        Me.Button26.Text = "]"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(85, 132)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(60, 60)
        Me.Button27.TabIndex = 302
        Me.Button27.Tag = "+"
        Me.Button27.Text = "+"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(27, 132)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(60, 60)
        Me.Button28.TabIndex = 301
        Me.Button28.Tag = "*"
        Me.Button28.Text = "*"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(140, 14)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(60, 60)
        Me.Button32.TabIndex = 297
        Me.Button32.Tag = "Q"
        Me.Button32.Text = "Q"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(81, 14)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(60, 60)
        Me.Button33.TabIndex = 296
        Me.Button33.Tag = "ª"
        Me.Button33.Text = "ª"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(435, 14)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(60, 60)
        Me.Button11.TabIndex = 274
        Me.Button11.Tag = "P"
        Me.Button11.Text = "P"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(439, 132)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(132, 60)
        Me.Button13.TabIndex = 294
        Me.Button13.Tag = "Borrar"
        Me.Button13.Text = "Borrar"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(494, 14)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(60, 60)
        Me.Button10.TabIndex = 275
        Me.Button10.Tag = "O"
        Me.Button10.Text = "O"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(199, 14)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(60, 60)
        Me.Button14.TabIndex = 293
        Me.Button14.Tag = "W"
        Me.Button14.Text = "W"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(612, 14)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(141, 60)
        Me.Button9.TabIndex = 276
        Me.Button9.Tag = "Esp"
        Me.Button9.Text = "Esp"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(380, 132)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(60, 60)
        Me.Button15.TabIndex = 292
        Me.Button15.Tag = "/"
        Me.Button15.Text = "/"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(321, 132)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(60, 60)
        Me.Button16.TabIndex = 291
        Me.Button16.Tag = "("
        Me.Button16.Text = "("
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(262, 132)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(60, 60)
        Me.Button17.TabIndex = 290
        Me.Button17.Tag = ")"
        Me.Button17.Text = ")"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(570, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 60)
        Me.Button5.TabIndex = 280
        Me.Button5.Tag = "K"
        Me.Button5.Text = "K"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(629, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 60)
        Me.Button2.TabIndex = 281
        Me.Button2.Tag = "L"
        Me.Button2.Text = "L"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(376, 14)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(60, 60)
        Me.Button21.TabIndex = 282
        Me.Button21.Tag = "À"
        Me.Button21.Text = "À"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(317, 14)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(60, 60)
        Me.Button22.TabIndex = 286
        Me.Button22.Tag = "^"
        Me.Button22.Text = "^"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(688, 73)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(65, 119)
        Me.Button34.TabIndex = 283
        Me.Button34.Tag = "«"
        Me.Button34.Text = "«"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(258, 14)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(60, 60)
        Me.Button35.TabIndex = 285
        Me.Button35.Tag = "¿"
        Me.Button35.Text = "¿"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(553, 14)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(60, 60)
        Me.Button36.TabIndex = 284
        Me.Button36.Tag = "Ñ"
        Me.Button36.Text = "Ñ"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(216, 73)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(60, 60)
        Me.Button23.TabIndex = 306
        Me.Button23.Tag = "?"
        Me.Button23.Text = "?"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(39, 73)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(60, 60)
        Me.Button29.TabIndex = 300
        Me.Button29.Tag = "="
        Me.Button29.Text = "="
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(98, 73)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(60, 60)
        Me.Button30.TabIndex = 299
        Me.Button30.Tag = "<"
        Me.Button30.Text = "<"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(157, 73)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(60, 60)
        Me.Button31.TabIndex = 298
        Me.Button31.Tag = ">"
        Me.Button31.Text = ">"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(452, 73)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(60, 60)
        Me.Button12.TabIndex = 295
        Me.Button12.Tag = "%"
        Me.Button12.Text = "%"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(570, 73)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(60, 60)
        Me.Button8.TabIndex = 277
        Me.Button8.Tag = "Y"
        Me.Button8.Text = "Y"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(511, 73)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 60)
        Me.Button7.TabIndex = 278
        Me.Button7.Tag = "U"
        Me.Button7.Text = "U"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(629, 73)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(60, 60)
        Me.Button6.TabIndex = 279
        Me.Button6.Tag = "M"
        Me.Button6.Text = "M"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(275, 73)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(60, 60)
        Me.Button18.TabIndex = 289
        Me.Button18.Tag = "T"
        Me.Button18.Text = "T"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(334, 73)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(60, 60)
        Me.Button19.TabIndex = 288
        Me.Button19.Tag = "R"
        Me.Button19.Text = "R"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(393, 73)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(60, 60)
        Me.Button20.TabIndex = 287
        Me.Button20.Tag = "E"
        Me.Button20.Text = "E"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'bt_8
        '
        Me.bt_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_8.Image = CType(resources.GetObject("bt_8.Image"), System.Drawing.Image)
        Me.bt_8.Location = New System.Drawing.Point(822, 14)
        Me.bt_8.Name = "bt_8"
        Me.bt_8.Size = New System.Drawing.Size(60, 60)
        Me.bt_8.TabIndex = 263
        Me.bt_8.Tag = "8"
        Me.bt_8.UseVisualStyleBackColor = True
        '
        'bt_5
        '
        Me.bt_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_5.Image = CType(resources.GetObject("bt_5.Image"), System.Drawing.Image)
        Me.bt_5.Location = New System.Drawing.Point(822, 73)
        Me.bt_5.Name = "bt_5"
        Me.bt_5.Size = New System.Drawing.Size(60, 60)
        Me.bt_5.TabIndex = 266
        Me.bt_5.Tag = "5"
        Me.bt_5.UseVisualStyleBackColor = True
        '
        'bt_2
        '
        Me.bt_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_2.Image = CType(resources.GetObject("bt_2.Image"), System.Drawing.Image)
        Me.bt_2.Location = New System.Drawing.Point(822, 132)
        Me.bt_2.Name = "bt_2"
        Me.bt_2.Size = New System.Drawing.Size(60, 60)
        Me.bt_2.TabIndex = 269
        Me.bt_2.Tag = "2"
        Me.bt_2.UseVisualStyleBackColor = True
        '
        'bt_9
        '
        Me.bt_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_9.Image = CType(resources.GetObject("bt_9.Image"), System.Drawing.Image)
        Me.bt_9.Location = New System.Drawing.Point(881, 14)
        Me.bt_9.Name = "bt_9"
        Me.bt_9.Size = New System.Drawing.Size(60, 60)
        Me.bt_9.TabIndex = 264
        Me.bt_9.Tag = "9"
        Me.bt_9.UseVisualStyleBackColor = True
        '
        'bt_6
        '
        Me.bt_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_6.Image = CType(resources.GetObject("bt_6.Image"), System.Drawing.Image)
        Me.bt_6.Location = New System.Drawing.Point(881, 73)
        Me.bt_6.Name = "bt_6"
        Me.bt_6.Size = New System.Drawing.Size(60, 60)
        Me.bt_6.TabIndex = 265
        Me.bt_6.Tag = "6"
        Me.bt_6.UseVisualStyleBackColor = True
        '
        'bt_3
        '
        Me.bt_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_3.Image = CType(resources.GetObject("bt_3.Image"), System.Drawing.Image)
        Me.bt_3.Location = New System.Drawing.Point(881, 132)
        Me.bt_3.Name = "bt_3"
        Me.bt_3.Size = New System.Drawing.Size(60, 60)
        Me.bt_3.TabIndex = 270
        Me.bt_3.Tag = "3"
        Me.bt_3.UseVisualStyleBackColor = True
        '
        'bt_0
        '
        Me.bt_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_0.Image = CType(resources.GetObject("bt_0.Image"), System.Drawing.Image)
        Me.bt_0.Location = New System.Drawing.Point(940, 14)
        Me.bt_0.Name = "bt_0"
        Me.bt_0.Size = New System.Drawing.Size(60, 119)
        Me.bt_0.TabIndex = 272
        Me.bt_0.Tag = "0"
        Me.bt_0.UseVisualStyleBackColor = True
        '
        'bt_ce
        '
        Me.bt_ce.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_ce.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_ce.Location = New System.Drawing.Point(940, 132)
        Me.bt_ce.Name = "bt_ce"
        Me.bt_ce.Size = New System.Drawing.Size(60, 60)
        Me.bt_ce.TabIndex = 273
        Me.bt_ce.Tag = "Borrar"
        Me.bt_ce.Text = "Borrar"
        Me.bt_ce.UseVisualStyleBackColor = True
        '
        'SeparacionH1
        '
        Me.SeparacionH1.BackColor = System.Drawing.Color.Transparent
        Me.SeparacionH1.Controls.Add(Me.LocucionVoz1)
        Me.SeparacionH1.Controls.Add(Me.pic_icono)
        Me.SeparacionH1.Controls.Add(Me.Label2)
        Me.SeparacionH1.Controls.Add(Me.PictureBox1)
        Me.SeparacionH1.Location = New System.Drawing.Point(0, 0)
        Me.SeparacionH1.Name = "SeparacionH1"
        Me.SeparacionH1.Size = New System.Drawing.Size(1040, 90)
        Me.SeparacionH1.TabIndex = 0
        '
        'LocucionVoz1
        '
        Me.LocucionVoz1.AudiosBotonAyuda = ""
        Me.LocucionVoz1.AudiosNomPrograma = "Generación y tratamiento de codigos QR"
        Me.LocucionVoz1.AudiosTipoProgramaAyuda = ""
        Me.LocucionVoz1.CambiarTextoBoton = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3383)
        Me.LocucionVoz1.IdAudio = A.cd188035d643df823d8061b07a78f90de.cb12915521fa73a8e06a79dd9cbd913ee(3394)
        Me.LocucionVoz1.Location = New System.Drawing.Point(945, 24)
        Me.LocucionVoz1.Name = "LocucionVoz1"
        Me.LocucionVoz1.Size = New System.Drawing.Size(60, 50)
        Me.LocucionVoz1.TabIndex = 201
        '
        'pic_icono
        '
        Me.pic_icono.Image = CType(resources.GetObject("pic_icono.Image"), System.Drawing.Image)
        Me.pic_icono.Location = New System.Drawing.Point(20, 32)
        Me.pic_icono.Name = "pic_icono"
        Me.pic_icono.Size = New System.Drawing.Size(50, 31)
        Me.pic_icono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pic_icono.TabIndex = 200
        Me.pic_icono.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(71, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 29)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "GENERACIÓN Y TRATAMIENTO DE CÓDIGOS QR"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(982, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'tmrIdiomas
        '
        Me.tmrIdiomas.Interval = 5000
        '
        'dlImprimir
        '
        Me.dlImprimir.UseEXDialog = True
        '
        'imprimirDoc
        '
        Me.imprimirDoc.DocumentName = "imprimirDoc"
        '
        'lblDll
        '
        Me.lblDll.AutoSize = True
        Me.lblDll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.lblDll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDll.Location = New System.Drawing.Point(5, 510)
        Me.lblDll.Name = "lblDll"
        Me.lblDll.Size = New System.Drawing.Size(36, 14)
        Me.lblDll.TabIndex = 377
        Me.lblDll.Text = "lblDll"
        Me.lblDll.Visible = False
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.PanelFondo)
        Me.Name = "frmPrincipal"
        Me.Text = "Generado y tratamiento de QR"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelFondo.ResumeLayout(False)
        Me.PanelFondo.PerformLayout()
        CType(Me.imgQR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTeclado.ResumeLayout(False)
        Me.SeparacionH1.ResumeLayout(False)
        Me.SeparacionH1.PerformLayout()
        CType(Me.pic_icono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelFondo As System.Windows.Forms.Panel
    Friend WithEvents SeparacionH1 As System.Windows.Forms.Panel
    Friend WithEvents tmrIdiomas As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_icono As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelTeclado As System.Windows.Forms.Panel
    Friend WithEvents bt_8 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents bt_9 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents bt_6 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents bt_5 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents bt_4 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents bt_1 As System.Windows.Forms.Button
    Friend WithEvents bt_2 As System.Windows.Forms.Button
    Friend WithEvents bt_3 As System.Windows.Forms.Button
    Friend WithEvents bt_7 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents bt_0 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents bt_ce As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents cmdGenerar As System.Windows.Forms.Button
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bt_salir_obs As System.Windows.Forms.Button
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents dlImprimir As System.Windows.Forms.PrintDialog
    Friend WithEvents imprimirDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents imgQR As PictureBox
    Friend WithEvents lblGenerica As Label
    Friend WithEvents LocucionVoz1 As LocucionVoz.LocucionVoz
    Friend WithEvents lblDll As Label
End Class
