<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pagofac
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pagofac))
        Me.txtconceptos = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtempresa = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Txtidfac = New System.Windows.Forms.TextBox()
        Me.Txtidestatus = New System.Windows.Forms.TextBox()
        Me.cbostatus = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtidcoor = New System.Windows.Forms.ComboBox()
        Me.txtnombrecor = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtdireccion = New System.Windows.Forms.TextBox()
        Me.TextTelefono = New System.Windows.Forms.TextBox()
        Me.txtrazon1 = New System.Windows.Forms.TextBox()
        Me.txttelefono = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtestado = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtnombree = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtfexha = New System.Windows.Forms.DateTimePicker()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txttotales = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUSCARFACTURASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EDITARFACTURASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IrASecciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BANCO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECHAPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRECIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pagobox = New System.Windows.Forms.CheckBox()
        Me.numchequetxt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.bancoText = New System.Windows.Forms.ComboBox()
        Me.fechaP = New System.Windows.Forms.DateTimePicker()
        Me.cantidadtext = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pendienteBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.totaldepText = New System.Windows.Forms.TextBox()
        Me.pendietetxt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CantidadletrasTextBox = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtconceptos
        '
        Me.txtconceptos.Location = New System.Drawing.Point(206, 38)
        Me.txtconceptos.Name = "txtconceptos"
        Me.txtconceptos.Size = New System.Drawing.Size(50, 20)
        Me.txtconceptos.TabIndex = 90
        Me.txtconceptos.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(540, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "Listar..."
        '
        'txtempresa
        '
        Me.txtempresa.Enabled = False
        Me.txtempresa.FormattingEnabled = True
        Me.txtempresa.Location = New System.Drawing.Point(95, 30)
        Me.txtempresa.Name = "txtempresa"
        Me.txtempresa.Size = New System.Drawing.Size(44, 21)
        Me.txtempresa.TabIndex = 85
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(488, 34)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 23)
        Me.Button7.TabIndex = 84
        Me.Button7.Text = "Ver"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Txtidfac
        '
        Me.Txtidfac.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txtidfac.Location = New System.Drawing.Point(365, 36)
        Me.Txtidfac.Name = "Txtidfac"
        Me.Txtidfac.Size = New System.Drawing.Size(122, 20)
        Me.Txtidfac.TabIndex = 81
        '
        'Txtidestatus
        '
        Me.Txtidestatus.Location = New System.Drawing.Point(594, 606)
        Me.Txtidestatus.Name = "Txtidestatus"
        Me.Txtidestatus.Size = New System.Drawing.Size(42, 20)
        Me.Txtidestatus.TabIndex = 80
        Me.Txtidestatus.Visible = False
        '
        'cbostatus
        '
        Me.cbostatus.BackColor = System.Drawing.Color.Gold
        Me.cbostatus.FormattingEnabled = True
        Me.cbostatus.Location = New System.Drawing.Point(463, 606)
        Me.cbostatus.Name = "cbostatus"
        Me.cbostatus.Size = New System.Drawing.Size(121, 21)
        Me.cbostatus.TabIndex = 78
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtidcoor)
        Me.GroupBox3.Controls.Add(Me.txtnombrecor)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 134)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(424, 75)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "A CUENTA"
        '
        'txtidcoor
        '
        Me.txtidcoor.Enabled = False
        Me.txtidcoor.FormattingEnabled = True
        Me.txtidcoor.Location = New System.Drawing.Point(95, 15)
        Me.txtidcoor.Name = "txtidcoor"
        Me.txtidcoor.Size = New System.Drawing.Size(60, 21)
        Me.txtidcoor.TabIndex = 60
        '
        'txtnombrecor
        '
        Me.txtnombrecor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtnombrecor.Enabled = False
        Me.txtnombrecor.FormattingEnabled = True
        Me.txtnombrecor.Location = New System.Drawing.Point(95, 43)
        Me.txtnombrecor.Name = "txtnombrecor"
        Me.txtnombrecor.Size = New System.Drawing.Size(196, 21)
        Me.txtnombrecor.TabIndex = 28
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "NOMBRE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "DELEGACION"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(367, 609)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "ESTATUS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtdireccion)
        Me.GroupBox2.Controls.Add(Me.TextTelefono)
        Me.GroupBox2.Controls.Add(Me.txtrazon1)
        Me.GroupBox2.Controls.Add(Me.txttelefono)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtestado)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtnombree)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtempresa)
        Me.GroupBox2.Location = New System.Drawing.Point(442, 134)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 237)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS DE LA EMPRESA"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(66, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "ID"
        '
        'txtdireccion
        '
        Me.txtdireccion.Location = New System.Drawing.Point(95, 110)
        Me.txtdireccion.Multiline = True
        Me.txtdireccion.Name = "txtdireccion"
        Me.txtdireccion.ReadOnly = True
        Me.txtdireccion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdireccion.Size = New System.Drawing.Size(262, 59)
        Me.txtdireccion.TabIndex = 60
        '
        'TextTelefono
        '
        Me.TextTelefono.Location = New System.Drawing.Point(96, 205)
        Me.TextTelefono.Name = "TextTelefono"
        Me.TextTelefono.ReadOnly = True
        Me.TextTelefono.Size = New System.Drawing.Size(151, 20)
        Me.TextTelefono.TabIndex = 27
        '
        'txtrazon1
        '
        Me.txtrazon1.Location = New System.Drawing.Point(95, 57)
        Me.txtrazon1.Name = "txtrazon1"
        Me.txtrazon1.ReadOnly = True
        Me.txtrazon1.Size = New System.Drawing.Size(262, 20)
        Me.txtrazon1.TabIndex = 59
        '
        'txttelefono
        '
        Me.txttelefono.AutoSize = True
        Me.txttelefono.Location = New System.Drawing.Point(17, 208)
        Me.txttelefono.Name = "txttelefono"
        Me.txttelefono.Size = New System.Drawing.Size(64, 13)
        Me.txttelefono.TabIndex = 26
        Me.txttelefono.Text = "TELEFONO"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "NOMBRE"
        '
        'txtestado
        '
        Me.txtestado.Location = New System.Drawing.Point(95, 175)
        Me.txtestado.Name = "txtestado"
        Me.txtestado.ReadOnly = True
        Me.txtestado.Size = New System.Drawing.Size(151, 20)
        Me.txtestado.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(30, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "CIUDAD"
        '
        'txtnombree
        '
        Me.txtnombree.Location = New System.Drawing.Point(95, 83)
        Me.txtnombree.Name = "txtnombree"
        Me.txtnombree.ReadOnly = True
        Me.txtnombree.Size = New System.Drawing.Size(242, 20)
        Me.txtnombree.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "DIRECCION"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "RAZON SOCIAL"
        '
        'txtfexha
        '
        Me.txtfexha.Enabled = False
        Me.txtfexha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtfexha.Location = New System.Drawing.Point(365, 68)
        Me.txtfexha.Name = "txtfexha"
        Me.txtfexha.Size = New System.Drawing.Size(137, 20)
        Me.txtfexha.TabIndex = 74
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(13, 523)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 72
        Me.Button5.Text = "AGREGAR"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(288, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "No FACTURA"
        '
        'txttotales
        '
        Me.txttotales.Location = New System.Drawing.Point(463, 525)
        Me.txttotales.Name = "txttotales"
        Me.txttotales.ReadOnly = True
        Me.txttotales.Size = New System.Drawing.Size(97, 20)
        Me.txttotales.TabIndex = 68
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(829, 24)
        Me.MenuStrip1.TabIndex = 82
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BUSCARFACTURASToolStripMenuItem, Me.EDITARFACTURASToolStripMenuItem, Me.IrASecciónToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'BUSCARFACTURASToolStripMenuItem
        '
        Me.BUSCARFACTURASToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PagarFacturasToolStripMenuItem})
        Me.BUSCARFACTURASToolStripMenuItem.Name = "BUSCARFACTURASToolStripMenuItem"
        Me.BUSCARFACTURASToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.BUSCARFACTURASToolStripMenuItem.Text = "Buscar Facturas"
        '
        'PagarFacturasToolStripMenuItem
        '
        Me.PagarFacturasToolStripMenuItem.Name = "PagarFacturasToolStripMenuItem"
        Me.PagarFacturasToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PagarFacturasToolStripMenuItem.Text = "Pagar Facturas"
        '
        'EDITARFACTURASToolStripMenuItem
        '
        Me.EDITARFACTURASToolStripMenuItem.Name = "EDITARFACTURASToolStripMenuItem"
        Me.EDITARFACTURASToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.EDITARFACTURASToolStripMenuItem.Text = "Editar Facturas Impresas"
        '
        'IrASecciónToolStripMenuItem
        '
        Me.IrASecciónToolStripMenuItem.Name = "IrASecciónToolStripMenuItem"
        Me.IrASecciónToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.IrASecciónToolStripMenuItem.Text = "Ir a Sección "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BANCO, Me.FECHAPAGO, Me.PRECIO, Me.NCHEQUE})
        Me.DataGridView1.Location = New System.Drawing.Point(13, 377)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(797, 140)
        Me.DataGridView1.TabIndex = 92
        '
        'BANCO
        '
        Me.BANCO.DataPropertyName = "banco"
        Me.BANCO.HeaderText = "BANCO"
        Me.BANCO.Name = "BANCO"
        Me.BANCO.ReadOnly = True
        Me.BANCO.Width = 250
        '
        'FECHAPAGO
        '
        Me.FECHAPAGO.DataPropertyName = "fechaPago"
        Me.FECHAPAGO.HeaderText = "FECHA DE PAGO"
        Me.FECHAPAGO.Name = "FECHAPAGO"
        Me.FECHAPAGO.ReadOnly = True
        '
        'PRECIO
        '
        Me.PRECIO.DataPropertyName = "precio"
        DataGridViewCellStyle1.Format = "C2"
        Me.PRECIO.DefaultCellStyle = DataGridViewCellStyle1
        Me.PRECIO.HeaderText = "PRECIO"
        Me.PRECIO.Name = "PRECIO"
        Me.PRECIO.ReadOnly = True
        Me.PRECIO.Width = 150
        '
        'NCHEQUE
        '
        Me.NCHEQUE.DataPropertyName = "nCheque"
        Me.NCHEQUE.HeaderText = "N° CHEQUE"
        Me.NCHEQUE.Name = "NCHEQUE"
        Me.NCHEQUE.ReadOnly = True
        Me.NCHEQUE.Width = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(357, 528)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "TOTAL FACTURA"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(223, 339)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Depositos"
        '
        'pagobox
        '
        Me.pagobox.AutoSize = True
        Me.pagobox.Location = New System.Drawing.Point(306, 103)
        Me.pagobox.Name = "pagobox"
        Me.pagobox.Size = New System.Drawing.Size(102, 17)
        Me.pagobox.TabIndex = 20
        Me.pagobox.Text = "Liquidar Factura"
        Me.pagobox.UseVisualStyleBackColor = True
        '
        'numchequetxt
        '
        Me.numchequetxt.Location = New System.Drawing.Point(117, 84)
        Me.numchequetxt.Name = "numchequetxt"
        Me.numchequetxt.Size = New System.Drawing.Size(163, 20)
        Me.numchequetxt.TabIndex = 18
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Nº DE CHEQUE"
        '
        'bancoText
        '
        Me.bancoText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.bancoText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.bancoText.FormattingEnabled = True
        Me.bancoText.Location = New System.Drawing.Point(117, 57)
        Me.bancoText.Name = "bancoText"
        Me.bancoText.Size = New System.Drawing.Size(174, 21)
        Me.bancoText.TabIndex = 15
        '
        'fechaP
        '
        Me.fechaP.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.fechaP.Location = New System.Drawing.Point(117, 25)
        Me.fechaP.Name = "fechaP"
        Me.fechaP.Size = New System.Drawing.Size(127, 20)
        Me.fechaP.TabIndex = 14
        '
        'cantidadtext
        '
        Me.cantidadtext.Location = New System.Drawing.Point(117, 117)
        Me.cantidadtext.Name = "cantidadtext"
        Me.cantidadtext.Size = New System.Drawing.Size(90, 20)
        Me.cantidadtext.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Cantidad Depositada"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Banco de Deposito"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Fecha de Pago"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pendienteBox)
        Me.GroupBox1.Controls.Add(Me.pagobox)
        Me.GroupBox1.Controls.Add(Me.numchequetxt)
        Me.GroupBox1.Controls.Add(Me.cantidadtext)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.bancoText)
        Me.GroupBox1.Controls.Add(Me.fechaP)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 215)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 156)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'pendienteBox
        '
        Me.pendienteBox.AutoSize = True
        Me.pendienteBox.Location = New System.Drawing.Point(306, 126)
        Me.pendienteBox.Name = "pendienteBox"
        Me.pendienteBox.Size = New System.Drawing.Size(105, 17)
        Me.pendienteBox.TabIndex = 21
        Me.pendienteBox.Text = "Pagar Pendiente"
        Me.pendienteBox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(357, 557)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "DEPOSITO TOTAL"
        '
        'totaldepText
        '
        Me.totaldepText.Location = New System.Drawing.Point(463, 553)
        Me.totaldepText.Name = "totaldepText"
        Me.totaldepText.ReadOnly = True
        Me.totaldepText.Size = New System.Drawing.Size(84, 20)
        Me.totaldepText.TabIndex = 98
        Me.totaldepText.Text = "$0"
        '
        'pendietetxt
        '
        Me.pendietetxt.Location = New System.Drawing.Point(463, 580)
        Me.pendietetxt.Name = "pendietetxt"
        Me.pendietetxt.Size = New System.Drawing.Size(84, 20)
        Me.pendietetxt.TabIndex = 99
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(362, 583)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "PENDIENTE"
        '
        'CantidadletrasTextBox
        '
        Me.CantidadletrasTextBox.Location = New System.Drawing.Point(13, 602)
        Me.CantidadletrasTextBox.Name = "CantidadletrasTextBox"
        Me.CantidadletrasTextBox.ReadOnly = True
        Me.CantidadletrasTextBox.Size = New System.Drawing.Size(338, 20)
        Me.CantidadletrasTextBox.TabIndex = 101
        Me.CantidadletrasTextBox.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(11, 27)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(186, 105)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 73
        Me.PictureBox13.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(282, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 13)
        Me.Label19.TabIndex = 102
        Me.Label19.Text = "Factura Creada"
        '
        'Pagofac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(829, 644)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CantidadletrasTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.pendietetxt)
        Me.Controls.Add(Me.totaldepText)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtconceptos)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Txtidfac)
        Me.Controls.Add(Me.Txtidestatus)
        Me.Controls.Add(Me.cbostatus)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtfexha)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txttotales)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pagofac"
        Me.Text = "Pagos Facturas"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtconceptos As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtempresa As ComboBox
    Friend WithEvents Button7 As Button
    Public WithEvents Txtidfac As TextBox
    Friend WithEvents Txtidestatus As TextBox
    Friend WithEvents cbostatus As ComboBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txtidcoor As ComboBox
    Friend WithEvents txtnombrecor As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txtdireccion As TextBox
    Friend WithEvents TextTelefono As TextBox
    Friend WithEvents txtrazon1 As TextBox
    Friend WithEvents txttelefono As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtestado As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtnombree As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtfexha As DateTimePicker
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents txttotales As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BUSCARFACTURASToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PagarFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EDITARFACTURASToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IrASecciónToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents pagobox As CheckBox
    Friend WithEvents numchequetxt As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents bancoText As ComboBox
    Friend WithEvents fechaP As DateTimePicker
    Friend WithEvents cantidadtext As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents totaldepText As TextBox
    Friend WithEvents pendietetxt As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents pendienteBox As CheckBox
    Friend WithEvents CantidadletrasTextBox As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents Label19 As Label
    Friend WithEvents BANCO As DataGridViewTextBoxColumn
    Friend WithEvents FECHAPAGO As DataGridViewTextBoxColumn
    Friend WithEvents PRECIO As DataGridViewTextBoxColumn
    Friend WithEvents NCHEQUE As DataGridViewTextBoxColumn
End Class
