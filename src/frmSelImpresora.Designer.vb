<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelImpresora
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelImpresora))
        Me.bt_8 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.bt_9 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.bt_6 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.bt_5 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.bt_4 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.bt_1 = New System.Windows.Forms.Button()
        Me.bt_2 = New System.Windows.Forms.Button()
        Me.bt_3 = New System.Windows.Forms.Button()
        Me.bt_7 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.bt_ce = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.dlImprimir = New System.Windows.Forms.PrintDialog()
        Me.fr_SeparacionH1 = New System.Windows.Forms.Panel()
        Me.pic_icono = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tmrIdiomas = New System.Windows.Forms.Timer(Me.components)
        Me.bt_0 = New System.Windows.Forms.Button()
        Me.imprimirDoc = New System.Drawing.Printing.PrintDocument()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.PanelFondo = New System.Windows.Forms.Panel()
        Me.PanelTactilImpresoras = New PanelTactil.PanelTactil()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.lblImpresora = New System.Windows.Forms.Label()
        Me.txtCopias = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bt_salir_obs = New System.Windows.Forms.Button()
        Me.PanelTeclado = New System.Windows.Forms.Panel()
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
        Me.fr_SeparacionH1.SuspendLayout()
        CType(Me.pic_icono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFondo.SuspendLayout()
        Me.PanelTeclado.SuspendLayout()
        Me.SuspendLayout()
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
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(203, 132)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(60, 60)
        Me.Button24.TabIndex = 305
        Me.Button24.Tag = "9"
        Me.Button24.Text = "9"
        Me.Button24.UseVisualStyleBackColor = True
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
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(22, 14)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(60, 60)
        Me.Button25.TabIndex = 304
        Me.Button25.Tag = "7"
        Me.Button25.Text = "7"
        Me.Button25.UseVisualStyleBackColor = True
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
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(144, 132)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(60, 60)
        Me.Button26.TabIndex = 303
        Me.Button26.Tag = "6"
        Me.Button26.Text = "6"
        Me.Button26.UseVisualStyleBackColor = True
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
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(85, 132)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(60, 60)
        Me.Button27.TabIndex = 302
        Me.Button27.Tag = "5"
        Me.Button27.Text = "5"
        Me.Button27.UseVisualStyleBackColor = True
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
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(27, 132)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(60, 60)
        Me.Button28.TabIndex = 301
        Me.Button28.Tag = "4"
        Me.Button28.Text = "4"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'bt_1
        '
        Me.bt_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_1.Image = CType(resources.GetObject("bt_1.Image"), System.Drawing.Image)
        Me.bt_1.Location = New System.Drawing.Point(764, 132)
        Me.bt_1.Name = "bt_1"
        Me.bt_1.Size = New System.Drawing.Size(60, 60)
        Me.bt_1.TabIndex = 268
        Me.bt_1.Tag = "1"
        Me.bt_1.UseVisualStyleBackColor = True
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
        'Button32
        '
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(140, 14)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(60, 60)
        Me.Button32.TabIndex = 297
        Me.Button32.Tag = "2"
        Me.Button32.Text = "2"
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
        Me.Button33.Tag = "1"
        Me.Button33.Text = "1"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'bt_ce
        '
        Me.bt_ce.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_ce.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_ce.Location = New System.Drawing.Point(940, 132)
        Me.bt_ce.Name = "bt_ce"
        Me.bt_ce.Size = New System.Drawing.Size(60, 60)
        Me.bt_ce.TabIndex = 273
        Me.bt_ce.Tag = "."
        Me.bt_ce.Text = "."
        Me.bt_ce.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(435, 14)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(60, 60)
        Me.Button11.TabIndex = 274
        Me.Button11.Tag = "="
        Me.Button11.Text = "="
        Me.Button11.UseVisualStyleBackColor = True
        '
        'dlImprimir
        '
        Me.dlImprimir.UseEXDialog = True
        '
        'fr_SeparacionH1
        '
        Me.fr_SeparacionH1.BackColor = System.Drawing.Color.Transparent
        Me.fr_SeparacionH1.Controls.Add(Me.pic_icono)
        Me.fr_SeparacionH1.Controls.Add(Me.Label2)
        Me.fr_SeparacionH1.Controls.Add(Me.PictureBox1)
        Me.fr_SeparacionH1.Location = New System.Drawing.Point(0, 0)
        Me.fr_SeparacionH1.Name = "fr_SeparacionH1"
        Me.fr_SeparacionH1.Size = New System.Drawing.Size(1008, 90)
        Me.fr_SeparacionH1.TabIndex = 0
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
        Me.Label2.Size = New System.Drawing.Size(168, 29)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "I m p r e s o r a "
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
        'imprimirDoc
        '
        Me.imprimirDoc.DocumentName = "Documento TicketAtento"
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(439, 132)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(132, 60)
        Me.Button13.TabIndex = 294
        Me.Button13.Tag = "."
        Me.Button13.Text = "."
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
        Me.Button10.Tag = "-"
        Me.Button10.Text = "-"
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
        Me.Button14.Tag = "4"
        Me.Button14.Text = "4"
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
        Me.Button9.Tag = "x"
        Me.Button9.Text = "x"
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
        Me.Button15.Tag = "3"
        Me.Button15.Text = "3"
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
        Me.Button16.Tag = "2"
        Me.Button16.Text = "2"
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
        Me.Button17.Tag = "1"
        Me.Button17.Text = "1"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'PanelFondo
        '
        Me.PanelFondo.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PanelFondo.Controls.Add(Me.PanelTactilImpresoras)
        Me.PanelFondo.Controls.Add(Me.cmdImprimir)
        Me.PanelFondo.Controls.Add(Me.lblImpresora)
        Me.PanelFondo.Controls.Add(Me.txtCopias)
        Me.PanelFondo.Controls.Add(Me.Label4)
        Me.PanelFondo.Controls.Add(Me.Label1)
        Me.PanelFondo.Controls.Add(Me.bt_salir_obs)
        Me.PanelFondo.Controls.Add(Me.PanelTeclado)
        Me.PanelFondo.Controls.Add(Me.fr_SeparacionH1)
        Me.PanelFondo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFondo.Location = New System.Drawing.Point(0, 0)
        Me.PanelFondo.Name = "PanelFondo"
        Me.PanelFondo.Size = New System.Drawing.Size(1008, 729)
        Me.PanelFondo.TabIndex = 1
        '
        'PanelTactilImpresoras
        '
        Me.PanelTactilImpresoras.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PanelTactilImpresoras.ColorActivado = True
        Me.PanelTactilImpresoras.ColorFondoPanel = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PanelTactilImpresoras.ColorVisible = True
        Me.PanelTactilImpresoras.FlechaDerVisible = True
        Me.PanelTactilImpresoras.FlechaIzqVisible = True
        Me.PanelTactilImpresoras.Location = New System.Drawing.Point(12, 125)
        Me.PanelTactilImpresoras.MovimientoActivado = True
        Me.PanelTactilImpresoras.MovimientoVisible = True
        Me.PanelTactilImpresoras.Name = "PanelTactilImpresoras"
        Me.PanelTactilImpresoras.NumColumnasPanelInterno = 5
        Me.PanelTactilImpresoras.NumFilasPanelInterno = 1
        Me.PanelTactilImpresoras.Size = New System.Drawing.Size(990, 179)
        Me.PanelTactilImpresoras.TabIndex = 378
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
        Me.cmdImprimir.Location = New System.Drawing.Point(243, 468)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(516, 53)
        Me.cmdImprimir.TabIndex = 377
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdImprimir.UseVisualStyleBackColor = False
        '
        'lblImpresora
        '
        Me.lblImpresora.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpresora.Location = New System.Drawing.Point(235, 307)
        Me.lblImpresora.Name = "lblImpresora"
        Me.lblImpresora.Size = New System.Drawing.Size(516, 29)
        Me.lblImpresora.TabIndex = 376
        Me.lblImpresora.Text = "Seleccione una impresora"
        Me.lblImpresora.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCopias
        '
        Me.txtCopias.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopias.Location = New System.Drawing.Point(447, 386)
        Me.txtCopias.MaxLength = 2
        Me.txtCopias.Name = "txtCopias"
        Me.txtCopias.Size = New System.Drawing.Size(114, 50)
        Me.txtCopias.TabIndex = 366
        Me.txtCopias.Text = "1"
        Me.txtCopias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(239, 355)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(516, 29)
        Me.Label4.TabIndex = 365
        Me.Label4.Text = "Nº de copias"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1002, 29)
        Me.Label1.TabIndex = 363
        Me.Label1.Text = "Impresoras"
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
        Me.bt_salir_obs.Location = New System.Drawing.Point(801, 468)
        Me.bt_salir_obs.Name = "bt_salir_obs"
        Me.bt_salir_obs.Size = New System.Drawing.Size(195, 53)
        Me.bt_salir_obs.TabIndex = 362
        Me.bt_salir_obs.Text = "Salir"
        Me.bt_salir_obs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_salir_obs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bt_salir_obs.UseVisualStyleBackColor = False
        '
        'PanelTeclado
        '
        Me.PanelTeclado.Controls.Add(Me.bt_8)
        Me.PanelTeclado.Controls.Add(Me.Button24)
        Me.PanelTeclado.Controls.Add(Me.bt_9)
        Me.PanelTeclado.Controls.Add(Me.Button25)
        Me.PanelTeclado.Controls.Add(Me.bt_6)
        Me.PanelTeclado.Controls.Add(Me.Button26)
        Me.PanelTeclado.Controls.Add(Me.bt_5)
        Me.PanelTeclado.Controls.Add(Me.Button27)
        Me.PanelTeclado.Controls.Add(Me.bt_4)
        Me.PanelTeclado.Controls.Add(Me.Button28)
        Me.PanelTeclado.Controls.Add(Me.bt_1)
        Me.PanelTeclado.Controls.Add(Me.bt_2)
        Me.PanelTeclado.Controls.Add(Me.bt_3)
        Me.PanelTeclado.Controls.Add(Me.bt_7)
        Me.PanelTeclado.Controls.Add(Me.Button32)
        Me.PanelTeclado.Controls.Add(Me.bt_0)
        Me.PanelTeclado.Controls.Add(Me.Button33)
        Me.PanelTeclado.Controls.Add(Me.bt_ce)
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
        Me.PanelTeclado.Location = New System.Drawing.Point(2, 527)
        Me.PanelTeclado.Name = "PanelTeclado"
        Me.PanelTeclado.Size = New System.Drawing.Size(1003, 199)
        Me.PanelTeclado.TabIndex = 361
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(570, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 60)
        Me.Button5.TabIndex = 280
        Me.Button5.Tag = "D"
        Me.Button5.Text = "D"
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
        Me.Button2.Tag = "."
        Me.Button2.Text = "."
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
        Me.Button21.Tag = "8"
        Me.Button21.Text = "8"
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
        Me.Button22.Tag = "7"
        Me.Button22.Text = "7"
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
        Me.Button34.Tag = "H"
        Me.Button34.Text = "H"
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
        Me.Button35.Tag = "6"
        Me.Button35.Text = "6"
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
        Me.Button36.Tag = "9"
        Me.Button36.Text = "9"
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
        Me.Button23.Tag = "Z"
        Me.Button23.Text = "Z"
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
        Me.Button29.Tag = "Q"
        Me.Button29.Text = "Q"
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
        Me.Button30.Tag = "W"
        Me.Button30.Text = "W"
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
        Me.Button31.Tag = "R"
        Me.Button31.Text = "R"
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
        Me.Button12.Tag = "V"
        Me.Button12.Text = "V"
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
        Me.Button8.Tag = "B"
        Me.Button8.Text = "B"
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
        Me.Button7.Tag = "N"
        Me.Button7.Text = "N"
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
        Me.Button18.Tag = "X"
        Me.Button18.Text = "X"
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
        Me.Button19.Tag = "C"
        Me.Button19.Text = "C"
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
        Me.Button20.Tag = "V"
        Me.Button20.Text = "V"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'frmSelImpresora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.PanelFondo)
        Me.Name = "frmSelImpresora"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Selección de impresora"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.fr_SeparacionH1.ResumeLayout(False)
        Me.fr_SeparacionH1.PerformLayout()
        CType(Me.pic_icono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFondo.ResumeLayout(False)
        Me.PanelFondo.PerformLayout()
        Me.PanelTeclado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bt_8 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents bt_9 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents bt_6 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents bt_5 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents bt_4 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents bt_1 As Button
    Friend WithEvents bt_2 As Button
    Friend WithEvents bt_3 As Button
    Friend WithEvents bt_7 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents bt_ce As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents dlImprimir As PrintDialog
    Friend WithEvents fr_SeparacionH1 As Panel
    Friend WithEvents pic_icono As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents tmrIdiomas As Timer
    Friend WithEvents bt_0 As Button
    Friend WithEvents imprimirDoc As Printing.PrintDocument
    Friend WithEvents Button13 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents PanelFondo As Panel
    Friend WithEvents lblImpresora As Label
    Friend WithEvents txtCopias As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents bt_salir_obs As Button
    Friend WithEvents PanelTeclado As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents cmdImprimir As Button
    Friend WithEvents PanelTactilImpresoras As PanelTactil.PanelTactil
End Class
