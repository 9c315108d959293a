<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class facturas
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(facturas))
        Me.txttotales = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CantidadletrasTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtdireccion = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtnombree = New System.Windows.Forms.TextBox()
        Me.txtestado = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtprecio = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtnombrecor = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.FacturascDataSet = New lornevo.facturascDataSet()
        Me.EstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstatusTableAdapter = New lornevo.facturascDataSetTableAdapters.estatusTableAdapter()
        Me.TableAdapterManager = New lornevo.facturascDataSetTableAdapters.TableAdapterManager()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtfexha = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtdescrip = New System.Windows.Forms.ComboBox()
        Me.ConseptosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtrazon1 = New System.Windows.Forms.ComboBox()
        Me.EmpresaBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextTelefono = New System.Windows.Forms.TextBox()
        Me.txttelefono = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtidcoor = New System.Windows.Forms.ComboBox()
        Me.EmpresaTableAdapter = New lornevo.facturascDataSetTableAdapters.empresaTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDCONSEPTOS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECHA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CONCEPTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRECIO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConseptosTableAdapter = New lornevo.facturascDataSetTableAdapters.conseptosTableAdapter()
        Me.EmpresaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtempresa = New System.Windows.Forms.TextBox()
        Me.txtconceptos = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cbostatus = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btnimpresion = New System.Windows.Forms.Button()
        Me.FacturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturasTableAdapter = New lornevo.facturascDataSetTableAdapters.facturasTableAdapter()
        Me.Txtidestatus = New System.Windows.Forms.TextBox()
        Me.Txtidfac = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarOCancelarFacturasImpresasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturascDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConseptosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.EmpresaBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(557, 474)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "TOTAL"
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
        Me.Label3.Location = New System.Drawing.Point(648, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "FACTURA N°"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Dirección"
        '
        'txtdireccion
        '
        Me.txtdireccion.BackColor = System.Drawing.SystemColors.Window
        Me.txtdireccion.Enabled = False
        Me.txtdireccion.Location = New System.Drawing.Point(95, 77)
        Me.txtdireccion.Name = "txtdireccion"
        Me.txtdireccion.Size = New System.Drawing.Size(263, 20)
        Me.txtdireccion.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Razón Social"
        '
        'txtnombree
        '
        Me.txtnombree.Enabled = False
        Me.txtnombree.Location = New System.Drawing.Point(96, 48)
        Me.txtnombree.Name = "txtnombree"
        Me.txtnombree.Size = New System.Drawing.Size(242, 20)
        Me.txtnombree.TabIndex = 12
        '
        'txtestado
        '
        Me.txtestado.Enabled = False
        Me.txtestado.Location = New System.Drawing.Point(95, 103)
        Me.txtestado.Name = "txtestado"
        Me.txtestado.Size = New System.Drawing.Size(151, 20)
        Me.txtestado.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Ciudad"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Descripción"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Precio"
        '
        'txtprecio
        '
        Me.txtprecio.Location = New System.Drawing.Point(89, 67)
        Me.txtprecio.Name = "txtprecio"
        Me.txtprecio.Size = New System.Drawing.Size(72, 20)
        Me.txtprecio.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Delegación"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(35, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Nombre"
        '
        'txtnombrecor
        '
        Me.txtnombrecor.Enabled = False
        Me.txtnombrecor.Location = New System.Drawing.Point(104, 38)
        Me.txtnombrecor.Name = "txtnombrecor"
        Me.txtnombrecor.Size = New System.Drawing.Size(159, 20)
        Me.txtnombrecor.TabIndex = 26
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(162, 9)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "Buscar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(797, 310)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "AGREGAR"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(12, 48)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(208, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 35
        Me.PictureBox13.TabStop = False
        '
        'FacturascDataSet
        '
        Me.FacturascDataSet.DataSetName = "facturascDataSet"
        Me.FacturascDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EstatusBindingSource
        '
        Me.EstatusBindingSource.DataMember = "estatus"
        Me.EstatusBindingSource.DataSource = Me.FacturascDataSet
        '
        'EstatusTableAdapter
        '
        Me.EstatusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.conseptoscTableAdapter = Nothing
        Me.TableAdapterManager.conseptosTableAdapter = Nothing
        Me.TableAdapterManager.coordinacionTableAdapter = Nothing
        Me.TableAdapterManager.cuotaTableAdapter = Nothing
        Me.TableAdapterManager.depositosTableAdapter = Nothing
        Me.TableAdapterManager.detallecuoTableAdapter = Nothing
        Me.TableAdapterManager.detallefacTableAdapter = Nothing
        Me.TableAdapterManager.empresaTableAdapter = Nothing
        Me.TableAdapterManager.estatusTableAdapter = Me.EstatusTableAdapter
        Me.TableAdapterManager.facturasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = lornevo.facturascDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtdescrip)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtprecio)
        Me.GroupBox1.Location = New System.Drawing.Point(609, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 131)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CONCEPTOS"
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
        'ConseptosBindingSource
        '
        Me.ConseptosBindingSource.DataMember = "conseptos"
        Me.ConseptosBindingSource.DataSource = Me.FacturascDataSet
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtrazon1)
        Me.GroupBox2.Controls.Add(Me.TextTelefono)
        Me.GroupBox2.Controls.Add(Me.txttelefono)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtestado)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtnombree)
        Me.GroupBox2.Controls.Add(Me.txtdireccion)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(226, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 170)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DATOS DE LA EMPRESA"
        '
        'txtrazon1
        '
        Me.txtrazon1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtrazon1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtrazon1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtrazon1.DataSource = Me.EmpresaBindingSource2
        Me.txtrazon1.DisplayMember = "razonsem"
        Me.txtrazon1.FormattingEnabled = True
        Me.txtrazon1.Location = New System.Drawing.Point(96, 21)
        Me.txtrazon1.Name = "txtrazon1"
        Me.txtrazon1.Size = New System.Drawing.Size(264, 21)
        Me.txtrazon1.TabIndex = 28
        Me.txtrazon1.ValueMember = "razonsem"
        '
        'EmpresaBindingSource2
        '
        Me.EmpresaBindingSource2.DataMember = "empresa"
        Me.EmpresaBindingSource2.DataSource = Me.FacturascDataSet
        '
        'TextTelefono
        '
        Me.TextTelefono.Enabled = False
        Me.TextTelefono.Location = New System.Drawing.Point(96, 133)
        Me.TextTelefono.Name = "TextTelefono"
        Me.TextTelefono.Size = New System.Drawing.Size(151, 20)
        Me.TextTelefono.TabIndex = 27
        '
        'txttelefono
        '
        Me.txttelefono.AutoSize = True
        Me.txttelefono.Location = New System.Drawing.Point(16, 136)
        Me.txttelefono.Name = "txttelefono"
        Me.txttelefono.Size = New System.Drawing.Size(49, 13)
        Me.txttelefono.TabIndex = 26
        Me.txttelefono.Text = "Teléfono"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Nombre"
        '
        'EmpresaBindingSource
        '
        Me.EmpresaBindingSource.DataMember = "empresa"
        Me.EmpresaBindingSource.DataSource = Me.FacturascDataSet
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtidcoor)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.txtnombrecor)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(609, 213)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(344, 75)
        Me.GroupBox3.TabIndex = 43
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "A CUENTA"
        '
        'txtidcoor
        '
        Me.txtidcoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtidcoor.FormattingEnabled = True
        Me.txtidcoor.Location = New System.Drawing.Point(101, 11)
        Me.txtidcoor.Name = "txtidcoor"
        Me.txtidcoor.Size = New System.Drawing.Size(55, 21)
        Me.txtidcoor.TabIndex = 28
        '
        'EmpresaTableAdapter
        '
        Me.EmpresaTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDCONSEPTOS, Me.FECHA, Me.CONCEPTO, Me.PRECIO})
        Me.DataGridView1.Location = New System.Drawing.Point(123, 294)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(647, 150)
        Me.DataGridView1.TabIndex = 44
        '
        'IDCONSEPTOS
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IDCONSEPTOS.DefaultCellStyle = DataGridViewCellStyle1
        Me.IDCONSEPTOS.HeaderText = "ID CONCEPTOS"
        Me.IDCONSEPTOS.Name = "IDCONSEPTOS"
        Me.IDCONSEPTOS.ReadOnly = True
        '
        'FECHA
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FECHA.DefaultCellStyle = DataGridViewCellStyle2
        Me.FECHA.HeaderText = "FECHA"
        Me.FECHA.Name = "FECHA"
        Me.FECHA.ReadOnly = True
        '
        'CONCEPTO
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CONCEPTO.DefaultCellStyle = DataGridViewCellStyle3
        Me.CONCEPTO.HeaderText = "CONCEPTO"
        Me.CONCEPTO.MinimumWidth = 300
        Me.CONCEPTO.Name = "CONCEPTO"
        Me.CONCEPTO.ReadOnly = True
        Me.CONCEPTO.Width = 300
        '
        'PRECIO
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PRECIO.DefaultCellStyle = DataGridViewCellStyle4
        Me.PRECIO.HeaderText = "PRECIO"
        Me.PRECIO.Name = "PRECIO"
        Me.PRECIO.ReadOnly = True
        '
        'ConseptosTableAdapter
        '
        Me.ConseptosTableAdapter.ClearBeforeFill = True
        '
        'EmpresaBindingSource1
        '
        Me.EmpresaBindingSource1.DataMember = "empresa"
        Me.EmpresaBindingSource1.DataSource = Me.FacturascDataSet
        '
        'txtempresa
        '
        Me.txtempresa.Location = New System.Drawing.Point(257, 28)
        Me.txtempresa.Name = "txtempresa"
        Me.txtempresa.Size = New System.Drawing.Size(48, 20)
        Me.txtempresa.TabIndex = 45
        Me.txtempresa.Visible = False
        '
        'txtconceptos
        '
        Me.txtconceptos.Location = New System.Drawing.Point(311, 28)
        Me.txtconceptos.Name = "txtconceptos"
        Me.txtconceptos.Size = New System.Drawing.Size(50, 20)
        Me.txtconceptos.TabIndex = 46
        Me.txtconceptos.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(123, 474)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 30)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "FACTURAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cbostatus
        '
        Me.cbostatus.BackColor = System.Drawing.Color.Gold
        Me.cbostatus.ForeColor = System.Drawing.SystemColors.WindowText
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
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(218, 474)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(84, 30)
        Me.Button6.TabIndex = 51
        Me.Button6.Text = "NUEVO"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'btnimpresion
        '
        Me.btnimpresion.Location = New System.Drawing.Point(311, 474)
        Me.btnimpresion.Name = "btnimpresion"
        Me.btnimpresion.Size = New System.Drawing.Size(93, 30)
        Me.btnimpresion.TabIndex = 52
        Me.btnimpresion.Text = "IMPRIMIR"
        Me.btnimpresion.UseVisualStyleBackColor = True
        '
        'FacturasBindingSource
        '
        Me.FacturasBindingSource.DataMember = "facturas"
        Me.FacturasBindingSource.DataSource = Me.FacturascDataSet
        '
        'FacturasTableAdapter
        '
        Me.FacturasTableAdapter.ClearBeforeFill = True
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
        Me.Txtidfac.Location = New System.Drawing.Point(713, 28)
        Me.Txtidfac.Name = "Txtidfac"
        Me.Txtidfac.ReadOnly = True
        Me.Txtidfac.Size = New System.Drawing.Size(52, 20)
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
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditarOCancelarFacturasImpresasToolStripMenuItem, Me.PagarFacturasToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'EditarOCancelarFacturasImpresasToolStripMenuItem
        '
        Me.EditarOCancelarFacturasImpresasToolStripMenuItem.Name = "EditarOCancelarFacturasImpresasToolStripMenuItem"
        Me.EditarOCancelarFacturasImpresasToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.EditarOCancelarFacturasImpresasToolStripMenuItem.Text = "Editar o Cancelar Facturas Impresas"
        '
        'PagarFacturasToolStripMenuItem
        '
        Me.PagarFacturasToolStripMenuItem.Name = "PagarFacturasToolStripMenuItem"
        Me.PagarFacturasToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.PagarFacturasToolStripMenuItem.Text = "Pagar Facturas"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(797, 353)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "ELIMINAR"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'facturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(964, 573)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Txtidfac)
        Me.Controls.Add(Me.Txtidestatus)
        Me.Controls.Add(Me.btnimpresion)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.cbostatus)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtconceptos)
        Me.Controls.Add(Me.txtempresa)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtfexha)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CantidadletrasTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txttotales)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "facturas"
        Me.Text = "FACTURAS"
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturascDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConseptosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.EmpresaBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txttotales As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CantidadletrasTextBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtdireccion As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtnombree As TextBox
    Friend WithEvents txtestado As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txtprecio As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtnombrecor As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents FacturascDataSet As facturascDataSet
    Friend WithEvents EstatusBindingSource As BindingSource
    Friend WithEvents EstatusTableAdapter As facturascDataSetTableAdapters.estatusTableAdapter
    Friend WithEvents TableAdapterManager As facturascDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Timer1 As Timer
    Friend WithEvents txtfexha As DateTimePicker
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents EmpresaBindingSource As BindingSource
    Friend WithEvents EmpresaTableAdapter As facturascDataSetTableAdapters.empresaTableAdapter
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents TextTelefono As TextBox
    Friend WithEvents txttelefono As Label
    Friend WithEvents txtdescrip As ComboBox
    Friend WithEvents ConseptosBindingSource As BindingSource
    Friend WithEvents ConseptosTableAdapter As facturascDataSetTableAdapters.conseptosTableAdapter
    Friend WithEvents EmpresaBindingSource1 As BindingSource
    Friend WithEvents txtrazon1 As ComboBox
    Friend WithEvents EmpresaBindingSource2 As BindingSource
    Friend WithEvents txtempresa As TextBox
    Friend WithEvents txtconceptos As TextBox
    Friend WithEvents txtidcoor As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents cbostatus As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents btnimpresion As Button
    Friend WithEvents FacturasBindingSource As BindingSource
    Friend WithEvents FacturasTableAdapter As facturascDataSetTableAdapters.facturasTableAdapter
    Friend WithEvents IdfacturasTextBox As TextBox
    Friend WithEvents Txtidestatus As TextBox
    Friend WithEvents Txtidfac As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditarOCancelarFacturasImpresasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PagarFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button4 As Button
    Friend WithEvents IDCONSEPTOS As DataGridViewTextBoxColumn
    Friend WithEvents FECHA As DataGridViewTextBoxColumn
    Friend WithEvents CONCEPTO As DataGridViewTextBoxColumn
    Friend WithEvents PRECIO As DataGridViewTextBoxColumn
End Class
