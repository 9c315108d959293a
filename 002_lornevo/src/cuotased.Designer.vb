<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class cuotased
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cuotased))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtconceptos = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtdescrip = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtprecio = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CancelarBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtempresa = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Txtidfac = New System.Windows.Forms.TextBox()
        Me.Txtidestatus = New System.Windows.Forms.TextBox()
        Me.cbostatus = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtidcoor = New System.Windows.Forms.ComboBox()
        Me.txtnombrecor = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDCONCEPTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECHA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRECIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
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
        Me.CantidadletrasTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txttotales = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUSCARFACTURASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EDITARFACTURASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IrASecciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(809, 414)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 91
        Me.Button2.Text = "IMPRIMIR"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtconceptos
        '
        Me.txtconceptos.Location = New System.Drawing.Point(296, 47)
        Me.txtconceptos.Name = "txtconceptos"
        Me.txtconceptos.Size = New System.Drawing.Size(50, 20)
        Me.txtconceptos.TabIndex = 90
        Me.txtconceptos.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtdescrip)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtprecio)
        Me.GroupBox4.Location = New System.Drawing.Point(603, 177)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(344, 131)
        Me.GroupBox4.TabIndex = 89
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CONCEPTOS"
        '
        'txtdescrip
        '
        Me.txtdescrip.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtdescrip.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtdescrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtdescrip.FormattingEnabled = True
        Me.txtdescrip.Location = New System.Drawing.Point(89, 33)
        Me.txtdescrip.Name = "txtdescrip"
        Me.txtdescrip.Size = New System.Drawing.Size(249, 21)
        Me.txtdescrip.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "DESCRIPCION"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "PRECIO"
        '
        'txtprecio
        '
        Me.txtprecio.Enabled = False
        Me.txtprecio.Location = New System.Drawing.Point(89, 67)
        Me.txtprecio.Name = "txtprecio"
        Me.txtprecio.Size = New System.Drawing.Size(72, 20)
        Me.txtprecio.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(651, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "Listar..."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(445, 479)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 87
        Me.Button1.Text = "Aplicar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.CancelarBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(104, 470)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(335, 111)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cancelaciones"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(291, 13)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "caso de ser así se cancelará el número de folio consecutivo"
        '
        'CancelarBox1
        '
        Me.CancelarBox1.AutoSize = True
        Me.CancelarBox1.Location = New System.Drawing.Point(22, 82)
        Me.CancelarBox1.Name = "CancelarBox1"
        Me.CancelarBox1.Size = New System.Drawing.Size(107, 17)
        Me.CancelarBox1.TabIndex = 60
        Me.CancelarBox1.Text = "Cancelar Factura"
        Me.CancelarBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Esta área únicamente para la cancelación de la factura en "
        '
        'txtempresa
        '
        Me.txtempresa.Enabled = False
        Me.txtempresa.FormattingEnabled = True
        Me.txtempresa.Location = New System.Drawing.Point(97, 19)
        Me.txtempresa.Name = "txtempresa"
        Me.txtempresa.Size = New System.Drawing.Size(44, 21)
        Me.txtempresa.TabIndex = 85
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(570, 44)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 23)
        Me.Button7.TabIndex = 84
        Me.Button7.Text = "Ver"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(809, 371)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 83
        Me.Button4.Text = "ELIMINAR"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Txtidfac
        '
        Me.Txtidfac.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txtidfac.Location = New System.Drawing.Point(442, 46)
        Me.Txtidfac.Name = "Txtidfac"
        Me.Txtidfac.Size = New System.Drawing.Size(122, 20)
        Me.Txtidfac.TabIndex = 81
        '
        'Txtidestatus
        '
        Me.Txtidestatus.Location = New System.Drawing.Point(761, 523)
        Me.Txtidestatus.Name = "Txtidestatus"
        Me.Txtidestatus.Size = New System.Drawing.Size(42, 20)
        Me.Txtidestatus.TabIndex = 80
        Me.Txtidestatus.Visible = False
        '
        'cbostatus
        '
        Me.cbostatus.BackColor = System.Drawing.Color.Gold
        Me.cbostatus.Enabled = False
        Me.cbostatus.FormattingEnabled = True
        Me.cbostatus.Location = New System.Drawing.Point(634, 522)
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
        Me.GroupBox3.Location = New System.Drawing.Point(600, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(344, 75)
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
        Me.Label4.Location = New System.Drawing.Point(542, 522)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "ESTATUS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDCONCEPTO, Me.FECHA, Me.PRECIO, Me.DESCRIPCION})
        Me.DataGridView1.Location = New System.Drawing.Point(126, 314)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(647, 150)
        Me.DataGridView1.TabIndex = 77
        '
        'IDCONCEPTO
        '
        Me.IDCONCEPTO.DataPropertyName = "idconseptos"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IDCONCEPTO.DefaultCellStyle = DataGridViewCellStyle1
        Me.IDCONCEPTO.HeaderText = "ID CONCEPTO"
        Me.IDCONCEPTO.Name = "IDCONCEPTO"
        Me.IDCONCEPTO.ReadOnly = True
        Me.IDCONCEPTO.Width = 75
        '
        'FECHA
        '
        Me.FECHA.DataPropertyName = "fecha"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FECHA.DefaultCellStyle = DataGridViewCellStyle2
        Me.FECHA.HeaderText = "FECHA"
        Me.FECHA.Name = "FECHA"
        Me.FECHA.ReadOnly = True
        '
        'PRECIO
        '
        Me.PRECIO.DataPropertyName = "precio"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRECIO.DefaultCellStyle = DataGridViewCellStyle3
        Me.PRECIO.HeaderText = "PRECIO"
        Me.PRECIO.Name = "PRECIO"
        Me.PRECIO.ReadOnly = True
        '
        'DESCRIPCION
        '
        Me.DESCRIPCION.DataPropertyName = "descripcion"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DESCRIPCION.DefaultCellStyle = DataGridViewCellStyle4
        Me.DESCRIPCION.HeaderText = "DESCRIPCION"
        Me.DESCRIPCION.Name = "DESCRIPCION"
        Me.DESCRIPCION.ReadOnly = True
        Me.DESCRIPCION.Width = 395
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtdireccion)
        Me.GroupBox2.Controls.Add(Me.TextTelefono)
        Me.GroupBox2.Controls.Add(Me.txtrazon1)
        Me.GroupBox2.Controls.Add(Me.txttelefono)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtestado)
        Me.GroupBox2.Controls.Add(Me.txtempresa)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtnombree)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(226, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 234)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS DE LA EMPRESA"
        '
        'txtdireccion
        '
        Me.txtdireccion.Location = New System.Drawing.Point(96, 102)
        Me.txtdireccion.Multiline = True
        Me.txtdireccion.Name = "txtdireccion"
        Me.txtdireccion.ReadOnly = True
        Me.txtdireccion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdireccion.Size = New System.Drawing.Size(262, 59)
        Me.txtdireccion.TabIndex = 60
        '
        'TextTelefono
        '
        Me.TextTelefono.Location = New System.Drawing.Point(97, 197)
        Me.TextTelefono.Name = "TextTelefono"
        Me.TextTelefono.ReadOnly = True
        Me.TextTelefono.Size = New System.Drawing.Size(151, 20)
        Me.TextTelefono.TabIndex = 27
        '
        'txtrazon1
        '
        Me.txtrazon1.Location = New System.Drawing.Point(96, 49)
        Me.txtrazon1.Name = "txtrazon1"
        Me.txtrazon1.ReadOnly = True
        Me.txtrazon1.Size = New System.Drawing.Size(262, 20)
        Me.txtrazon1.TabIndex = 59
        '
        'txttelefono
        '
        Me.txttelefono.AutoSize = True
        Me.txttelefono.Location = New System.Drawing.Point(18, 200)
        Me.txttelefono.Name = "txttelefono"
        Me.txttelefono.Size = New System.Drawing.Size(64, 13)
        Me.txttelefono.TabIndex = 26
        Me.txttelefono.Text = "TELEFONO"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "NOMBRE"
        '
        'txtestado
        '
        Me.txtestado.Location = New System.Drawing.Point(96, 167)
        Me.txtestado.Name = "txtestado"
        Me.txtestado.ReadOnly = True
        Me.txtestado.Size = New System.Drawing.Size(151, 20)
        Me.txtestado.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(31, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "CIUDAD"
        '
        'txtnombree
        '
        Me.txtnombree.Location = New System.Drawing.Point(96, 75)
        Me.txtnombree.Name = "txtnombree"
        Me.txtnombree.ReadOnly = True
        Me.txtnombree.Size = New System.Drawing.Size(242, 20)
        Me.txtnombree.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "DIRECCION"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "RAZON SOCIAL"
        '
        'txtfexha
        '
        Me.txtfexha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtfexha.Location = New System.Drawing.Point(792, 48)
        Me.txtfexha.Name = "txtfexha"
        Me.txtfexha.Size = New System.Drawing.Size(137, 20)
        Me.txtfexha.TabIndex = 74
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(809, 330)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 72
        Me.Button5.Text = "AGREGAR"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(362, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "No CUOTA"
        '
        'CantidadletrasTextBox
        '
        Me.CantidadletrasTextBox.Location = New System.Drawing.Point(633, 553)
        Me.CantidadletrasTextBox.Name = "CantidadletrasTextBox"
        Me.CantidadletrasTextBox.ReadOnly = True
        Me.CantidadletrasTextBox.Size = New System.Drawing.Size(314, 20)
        Me.CantidadletrasTextBox.TabIndex = 70
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(521, 556)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "SERIE LETRA"
        '
        'txttotales
        '
        Me.txttotales.Location = New System.Drawing.Point(634, 491)
        Me.txttotales.Name = "txttotales"
        Me.txttotales.ReadOnly = True
        Me.txttotales.Size = New System.Drawing.Size(100, 20)
        Me.txttotales.TabIndex = 68
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1028, 24)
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
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(12, 68)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(208, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 73
        Me.PictureBox13.TabStop = False
        '
        'cuotased
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1028, 601)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtconceptos)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Txtidfac)
        Me.Controls.Add(Me.Txtidestatus)
        Me.Controls.Add(Me.cbostatus)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtfexha)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CantidadletrasTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txttotales)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "cuotased"
        Me.Text = "CANCELACIONES CUOTAS"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button2 As Button
    Friend WithEvents txtconceptos As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents txtdescrip As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtprecio As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents CancelarBox1 As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtempresa As ComboBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button4 As Button
    Public WithEvents Txtidfac As TextBox
    Friend WithEvents Txtidestatus As TextBox
    Friend WithEvents cbostatus As ComboBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txtidcoor As ComboBox
    Friend WithEvents txtnombrecor As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DataGridView1 As DataGridView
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
    Friend WithEvents CantidadletrasTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txttotales As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BUSCARFACTURASToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PagarFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EDITARFACTURASToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IrASecciónToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IDCONCEPTO As DataGridViewTextBoxColumn
    Friend WithEvents FECHA As DataGridViewTextBoxColumn
    Friend WithEvents PRECIO As DataGridViewTextBoxColumn
    Friend WithEvents DESCRIPCION As DataGridViewTextBoxColumn
End Class
