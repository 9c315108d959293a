<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class facturased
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(facturased))
        Me.txttotales = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CantidadletrasTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtnombree = New System.Windows.Forms.TextBox()
        Me.txtestado = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtfexha = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtdireccion = New System.Windows.Forms.TextBox()
        Me.TextTelefono = New System.Windows.Forms.TextBox()
        Me.txtrazon1 = New System.Windows.Forms.TextBox()
        Me.txttelefono = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtempresa = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtidcoor = New System.Windows.Forms.ComboBox()
        Me.txtnombrecor = New System.Windows.Forms.ComboBox()
        Me.cbostatus = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txtidestatus = New System.Windows.Forms.TextBox()
        Me.Txtidfac = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUSCARFACTURASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EDITARFACTURASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IrASecciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDCONCEPTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECHA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRECIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DESCRIPCION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CancelarBox1 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtdescrip = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtprecio = New System.Windows.Forms.TextBox()
        Me.txtconceptos = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConseptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmpresaBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmpresaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConseptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txttotales
        '
        Me.txttotales.Location = New System.Drawing.Point(634, 471)
        Me.txttotales.Name = "txttotales"
        Me.txttotales.ReadOnly = True
        Me.txttotales.Size = New System.Drawing.Size(100, 20)
        Me.txttotales.TabIndex = 1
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(521, 536)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SERIE LETRA"
        '
        'CantidadletrasTextBox
        '
        Me.CantidadletrasTextBox.Location = New System.Drawing.Point(633, 533)
        Me.CantidadletrasTextBox.Name = "CantidadletrasTextBox"
        Me.CantidadletrasTextBox.ReadOnly = True
        Me.CantidadletrasTextBox.Size = New System.Drawing.Size(314, 20)
        Me.CantidadletrasTextBox.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(362, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "No FACTURA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "DIRECCION"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "RAZON SOCIAL"
        '
        'txtnombree
        '
        Me.txtnombree.Location = New System.Drawing.Point(100, 77)
        Me.txtnombree.Name = "txtnombree"
        Me.txtnombree.ReadOnly = True
        Me.txtnombree.Size = New System.Drawing.Size(242, 20)
        Me.txtnombree.TabIndex = 12
        '
        'txtestado
        '
        Me.txtestado.Location = New System.Drawing.Point(100, 169)
        Me.txtestado.Name = "txtestado"
        Me.txtestado.ReadOnly = True
        Me.txtestado.Size = New System.Drawing.Size(151, 20)
        Me.txtestado.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "CIUDAD"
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "NOMBRE"
        '
        'Timer1
        '
        '
        'txtfexha
        '
        Me.txtfexha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtfexha.Location = New System.Drawing.Point(792, 28)
        Me.txtfexha.Name = "txtfexha"
        Me.txtfexha.Size = New System.Drawing.Size(137, 20)
        Me.txtfexha.TabIndex = 39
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
        Me.GroupBox2.Location = New System.Drawing.Point(226, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 235)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS DE LA EMPRESA"
        '
        'txtdireccion
        '
        Me.txtdireccion.Location = New System.Drawing.Point(100, 104)
        Me.txtdireccion.Multiline = True
        Me.txtdireccion.Name = "txtdireccion"
        Me.txtdireccion.ReadOnly = True
        Me.txtdireccion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdireccion.Size = New System.Drawing.Size(262, 59)
        Me.txtdireccion.TabIndex = 60
        '
        'TextTelefono
        '
        Me.TextTelefono.Location = New System.Drawing.Point(101, 199)
        Me.TextTelefono.Name = "TextTelefono"
        Me.TextTelefono.ReadOnly = True
        Me.TextTelefono.Size = New System.Drawing.Size(151, 20)
        Me.TextTelefono.TabIndex = 27
        '
        'txtrazon1
        '
        Me.txtrazon1.Location = New System.Drawing.Point(100, 51)
        Me.txtrazon1.Name = "txtrazon1"
        Me.txtrazon1.ReadOnly = True
        Me.txtrazon1.Size = New System.Drawing.Size(262, 20)
        Me.txtrazon1.TabIndex = 59
        '
        'txttelefono
        '
        Me.txttelefono.AutoSize = True
        Me.txttelefono.Location = New System.Drawing.Point(22, 202)
        Me.txttelefono.Name = "txttelefono"
        Me.txttelefono.Size = New System.Drawing.Size(64, 13)
        Me.txttelefono.TabIndex = 26
        Me.txttelefono.Text = "TELEFONO"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "NOMBRE"
        '
        'txtempresa
        '
        Me.txtempresa.Enabled = False
        Me.txtempresa.FormattingEnabled = True
        Me.txtempresa.Location = New System.Drawing.Point(100, 21)
        Me.txtempresa.Name = "txtempresa"
        Me.txtempresa.Size = New System.Drawing.Size(44, 21)
        Me.txtempresa.TabIndex = 59
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtidcoor)
        Me.GroupBox3.Controls.Add(Me.txtnombrecor)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(600, 74)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(344, 75)
        Me.GroupBox3.TabIndex = 43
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
        'cbostatus
        '
        Me.cbostatus.BackColor = System.Drawing.Color.Gold
        Me.cbostatus.Enabled = False
        Me.cbostatus.FormattingEnabled = True
        Me.cbostatus.Location = New System.Drawing.Point(634, 502)
        Me.cbostatus.Name = "cbostatus"
        Me.cbostatus.Size = New System.Drawing.Size(121, 21)
        Me.cbostatus.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(542, 502)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "ESTATUS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txtidestatus
        '
        Me.Txtidestatus.Location = New System.Drawing.Point(761, 503)
        Me.Txtidestatus.Name = "Txtidestatus"
        Me.Txtidestatus.Size = New System.Drawing.Size(42, 20)
        Me.Txtidestatus.TabIndex = 54
        Me.Txtidestatus.Visible = False
        '
        'Txtidfac
        '
        Me.Txtidfac.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txtidfac.Location = New System.Drawing.Point(442, 26)
        Me.Txtidfac.Name = "Txtidfac"
        Me.Txtidfac.Size = New System.Drawing.Size(122, 20)
        Me.Txtidfac.TabIndex = 55
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(964, 24)
        Me.MenuStrip1.TabIndex = 56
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
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(570, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 23)
        Me.Button7.TabIndex = 58
        Me.Button7.Text = "Ver"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDCONCEPTO, Me.FECHA, Me.PRECIO, Me.DESCRIPCION})
        Me.DataGridView1.Location = New System.Drawing.Point(126, 294)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(647, 150)
        Me.DataGridView1.TabIndex = 44
        '
        'IDCONCEPTO
        '
        Me.IDCONCEPTO.DataPropertyName = "idconseptos"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IDCONCEPTO.DefaultCellStyle = DataGridViewCellStyle5
        Me.IDCONCEPTO.HeaderText = "ID CONCEPTO"
        Me.IDCONCEPTO.Name = "IDCONCEPTO"
        Me.IDCONCEPTO.ReadOnly = True
        Me.IDCONCEPTO.Width = 75
        '
        'FECHA
        '
        Me.FECHA.DataPropertyName = "fecha"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FECHA.DefaultCellStyle = DataGridViewCellStyle6
        Me.FECHA.HeaderText = "FECHA"
        Me.FECHA.Name = "FECHA"
        Me.FECHA.ReadOnly = True
        '
        'PRECIO
        '
        Me.PRECIO.DataPropertyName = "precio"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRECIO.DefaultCellStyle = DataGridViewCellStyle7
        Me.PRECIO.HeaderText = "PRECIO"
        Me.PRECIO.Name = "PRECIO"
        Me.PRECIO.ReadOnly = True
        '
        'DESCRIPCION
        '
        Me.DESCRIPCION.DataPropertyName = "descripcion"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DESCRIPCION.DefaultCellStyle = DataGridViewCellStyle8
        Me.DESCRIPCION.HeaderText = "DESCRIPCION"
        Me.DESCRIPCION.Name = "DESCRIPCION"
        Me.DESCRIPCION.ReadOnly = True
        Me.DESCRIPCION.Width = 395
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(809, 310)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "AGREGAR"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(809, 351)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "ELIMINAR"
        Me.Button4.UseVisualStyleBackColor = True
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(291, 13)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "caso de ser así se cancelará el número de folio consecutivo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.CancelarBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(104, 450)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(335, 111)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cancelaciones"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(445, 459)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "Aplicar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(651, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "Listar..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtdescrip)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtprecio)
        Me.GroupBox4.Location = New System.Drawing.Point(603, 157)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(344, 131)
        Me.GroupBox4.TabIndex = 65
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
        'txtconceptos
        '
        Me.txtconceptos.Location = New System.Drawing.Point(296, 27)
        Me.txtconceptos.Name = "txtconceptos"
        Me.txtconceptos.Size = New System.Drawing.Size(50, 20)
        Me.txtconceptos.TabIndex = 66
        Me.txtconceptos.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(809, 394)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "IMPRIMIR"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(208, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 35
        Me.PictureBox13.TabStop = False
        '
        'EstatusBindingSource
        '
        '
        'ConseptosBindingSource
        '
        '
        'EmpresaBindingSource2
        '
        '
        'EmpresaBindingSource
        '
        '
        'EmpresaBindingSource1
        '
        '
        'FacturasBindingSource
        '
        '
        'facturased
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(964, 573)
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
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "facturased"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CANCELACIONES FACTURAS"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConseptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txttotales As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CantidadletrasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtnombree As System.Windows.Forms.TextBox
    Friend WithEvents txtestado As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents EstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtfexha As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EmpresaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextTelefono As System.Windows.Forms.TextBox
    Friend WithEvents txttelefono As System.Windows.Forms.Label
    Friend WithEvents ConseptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresaBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresaBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents txtnombrecor As System.Windows.Forms.ComboBox
    Friend WithEvents cbostatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FacturasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IdfacturasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Txtidestatus As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BUSCARFACTURASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EDITARFACTURASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IrASecciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagarFacturasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtrazon1 As System.Windows.Forms.TextBox
    Friend WithEvents txtempresa As System.Windows.Forms.ComboBox
    Friend WithEvents txtidcoor As System.Windows.Forms.ComboBox
    Friend WithEvents txtdireccion As System.Windows.Forms.TextBox
    Friend WithEvents CancelarBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Txtidfac As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtdescrip As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtprecio As System.Windows.Forms.TextBox
    Friend WithEvents txtconceptos As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents IDCONCEPTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FECHA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRECIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCRIPCION As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
