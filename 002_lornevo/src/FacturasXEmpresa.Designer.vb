<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FacturasXEmpresa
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.totalestxt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Empresa = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Txtidestatus = New System.Windows.Forms.TextBox()
        Me.cbostatus = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txtnombre = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fechafintext = New System.Windows.Forms.DateTimePicker()
        Me.fechainitext = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FACTURA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECHA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAZON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COORDINACIÓN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COMISIONADO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUENTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ESTATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Empresa.SuspendLayout()
        Me.SuspendLayout()
        '
        'totalestxt
        '
        Me.totalestxt.AutoSize = True
        Me.totalestxt.Location = New System.Drawing.Point(957, 528)
        Me.totalestxt.Name = "totalestxt"
        Me.totalestxt.Size = New System.Drawing.Size(34, 13)
        Me.totalestxt.TabIndex = 44
        Me.totalestxt.Text = "$0.00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(907, 528)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Totales"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FACTURA, Me.FECHA, Me.RAZON, Me.TOTAL, Me.COORDINACIÓN, Me.COMISIONADO, Me.CUENTA, Me.ESTATUS})
        Me.DataGridView1.Location = New System.Drawing.Point(21, 160)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1032, 351)
        Me.DataGridView1.TabIndex = 42
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(76, 13)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(222, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 41
        Me.PictureBox13.TabStop = False
        '
        'Empresa
        '
        Me.Empresa.Controls.Add(Me.Button2)
        Me.Empresa.Controls.Add(Me.Txtidestatus)
        Me.Empresa.Controls.Add(Me.cbostatus)
        Me.Empresa.Controls.Add(Me.Label4)
        Me.Empresa.Controls.Add(Me.Txtnombre)
        Me.Empresa.Controls.Add(Me.Label3)
        Me.Empresa.Controls.Add(Me.Label2)
        Me.Empresa.Controls.Add(Me.fechafintext)
        Me.Empresa.Controls.Add(Me.fechainitext)
        Me.Empresa.Controls.Add(Me.Button1)
        Me.Empresa.Controls.Add(Me.Label1)
        Me.Empresa.Location = New System.Drawing.Point(494, 23)
        Me.Empresa.Name = "Empresa"
        Me.Empresa.Size = New System.Drawing.Size(559, 127)
        Me.Empresa.TabIndex = 40
        Me.Empresa.TabStop = False
        Me.Empresa.Text = "Empresa"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(466, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "MOSTRAR TODO"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Txtidestatus
        '
        Me.Txtidestatus.Location = New System.Drawing.Point(225, 57)
        Me.Txtidestatus.Name = "Txtidestatus"
        Me.Txtidestatus.Size = New System.Drawing.Size(51, 20)
        Me.Txtidestatus.TabIndex = 37
        Me.Txtidestatus.Visible = False
        '
        'cbostatus
        '
        Me.cbostatus.FormattingEnabled = True
        Me.cbostatus.Location = New System.Drawing.Point(84, 57)
        Me.cbostatus.Name = "cbostatus"
        Me.cbostatus.Size = New System.Drawing.Size(135, 21)
        Me.cbostatus.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "ESTATUS"
        '
        'Txtnombre
        '
        Me.Txtnombre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txtnombre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txtnombre.FormattingEnabled = True
        Me.Txtnombre.Location = New System.Drawing.Point(84, 24)
        Me.Txtnombre.Name = "Txtnombre"
        Me.Txtnombre.Size = New System.Drawing.Size(365, 21)
        Me.Txtnombre.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(236, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Fecha final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fecha inicial"
        '
        'fechafintext
        '
        Me.fechafintext.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.fechafintext.Location = New System.Drawing.Point(301, 93)
        Me.fechafintext.Name = "fechafintext"
        Me.fechafintext.Size = New System.Drawing.Size(148, 20)
        Me.fechafintext.TabIndex = 5
        '
        'fechainitext
        '
        Me.fechainitext.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.fechainitext.Location = New System.Drawing.Point(84, 92)
        Me.fechainitext.Name = "fechainitext"
        Me.fechainitext.Size = New System.Drawing.Size(135, 20)
        Me.fechainitext.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(466, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Buscar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "EMPRESA"
        '
        'FACTURA
        '
        Me.FACTURA.DataPropertyName = "idfacturas"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FACTURA.DefaultCellStyle = DataGridViewCellStyle1
        Me.FACTURA.HeaderText = "N° FACTURA"
        Me.FACTURA.Name = "FACTURA"
        Me.FACTURA.ReadOnly = True
        '
        'FECHA
        '
        Me.FECHA.DataPropertyName = "fecha"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FECHA.DefaultCellStyle = DataGridViewCellStyle2
        Me.FECHA.HeaderText = "FECHA DE EMISION"
        Me.FECHA.Name = "FECHA"
        Me.FECHA.ReadOnly = True
        '
        'RAZON
        '
        Me.RAZON.DataPropertyName = "razonsem"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RAZON.DefaultCellStyle = DataGridViewCellStyle3
        Me.RAZON.HeaderText = "RAZON SOCIAL DE LA EMPRESA"
        Me.RAZON.Name = "RAZON"
        Me.RAZON.ReadOnly = True
        Me.RAZON.Width = 235
        '
        'TOTAL
        '
        Me.TOTAL.DataPropertyName = "total"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TOTAL.DefaultCellStyle = DataGridViewCellStyle4
        Me.TOTAL.HeaderText = "TOTAL FACTURA"
        Me.TOTAL.Name = "TOTAL"
        Me.TOTAL.ReadOnly = True
        '
        'COORDINACIÓN
        '
        Me.COORDINACIÓN.DataPropertyName = "idcoordinacion"
        Me.COORDINACIÓN.HeaderText = "COORDINACIÓN"
        Me.COORDINACIÓN.Name = "COORDINACIÓN"
        Me.COORDINACIÓN.ReadOnly = True
        '
        'COMISIONADO
        '
        Me.COMISIONADO.DataPropertyName = "nombrec"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.COMISIONADO.DefaultCellStyle = DataGridViewCellStyle5
        Me.COMISIONADO.HeaderText = "COMISIONADO"
        Me.COMISIONADO.Name = "COMISIONADO"
        Me.COMISIONADO.ReadOnly = True
        Me.COMISIONADO.Width = 150
        '
        'CUENTA
        '
        Me.CUENTA.DataPropertyName = "cuentacroc"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CUENTA.DefaultCellStyle = DataGridViewCellStyle6
        Me.CUENTA.HeaderText = "CUENTA LOCAL"
        Me.CUENTA.Name = "CUENTA"
        Me.CUENTA.ReadOnly = True
        '
        'ESTATUS
        '
        Me.ESTATUS.DataPropertyName = "nomstatus"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ESTATUS.DefaultCellStyle = DataGridViewCellStyle7
        Me.ESTATUS.HeaderText = "ESTATUS"
        Me.ESTATUS.Name = "ESTATUS"
        Me.ESTATUS.ReadOnly = True
        '
        'FacturasXEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1075, 559)
        Me.Controls.Add(Me.totalestxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Empresa)
        Me.Name = "FacturasXEmpresa"
        Me.Text = "Facturas Por Empresas"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Empresa.ResumeLayout(False)
        Me.Empresa.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents totalestxt As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Empresa As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Txtidestatus As TextBox
    Friend WithEvents cbostatus As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Txtnombre As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents fechafintext As DateTimePicker
    Friend WithEvents fechainitext As DateTimePicker
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents FACTURA As DataGridViewTextBoxColumn
    Friend WithEvents FECHA As DataGridViewTextBoxColumn
    Friend WithEvents RAZON As DataGridViewTextBoxColumn
    Friend WithEvents TOTAL As DataGridViewTextBoxColumn
    Friend WithEvents COORDINACIÓN As DataGridViewTextBoxColumn
    Friend WithEvents COMISIONADO As DataGridViewTextBoxColumn
    Friend WithEvents CUENTA As DataGridViewTextBoxColumn
    Friend WithEvents ESTATUS As DataGridViewTextBoxColumn
End Class
