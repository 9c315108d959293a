<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelacionCuotasP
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RelacionCuotasP))
        Me.totalestxt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.FACTURA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECHA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAZON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BANCO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAGOSREALIZADOS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COORDINACIÓN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUENTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Empresa = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fechafintext = New System.Windows.Forms.DateTimePicker()
        Me.fechainitext = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Empresa.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'totalestxt
        '
        Me.totalestxt.AutoSize = True
        Me.totalestxt.Location = New System.Drawing.Point(942, 529)
        Me.totalestxt.Name = "totalestxt"
        Me.totalestxt.Size = New System.Drawing.Size(34, 13)
        Me.totalestxt.TabIndex = 44
        Me.totalestxt.Text = "$0.00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(892, 529)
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FACTURA, Me.FECHA, Me.RAZON, Me.BANCO, Me.NCHEQUE, Me.PAGOSREALIZADOS, Me.COORDINACIÓN, Me.CUENTA})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 161)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1032, 351)
        Me.DataGridView1.TabIndex = 42
        '
        'FACTURA
        '
        Me.FACTURA.DataPropertyName = "idcuota"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FACTURA.DefaultCellStyle = DataGridViewCellStyle1
        Me.FACTURA.HeaderText = "N° CUOTA"
        Me.FACTURA.Name = "FACTURA"
        Me.FACTURA.ReadOnly = True
        '
        'FECHA
        '
        Me.FECHA.DataPropertyName = "fechaPago"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FECHA.DefaultCellStyle = DataGridViewCellStyle2
        Me.FECHA.HeaderText = "FECHAS DE PAGOS"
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
        'BANCO
        '
        Me.BANCO.DataPropertyName = "banco"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BANCO.DefaultCellStyle = DataGridViewCellStyle4
        Me.BANCO.HeaderText = "BANCO"
        Me.BANCO.Name = "BANCO"
        Me.BANCO.ReadOnly = True
        Me.BANCO.Width = 130
        '
        'NCHEQUE
        '
        Me.NCHEQUE.DataPropertyName = "nCheque"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NCHEQUE.DefaultCellStyle = DataGridViewCellStyle5
        Me.NCHEQUE.HeaderText = "N° CHEQUE"
        Me.NCHEQUE.Name = "NCHEQUE"
        Me.NCHEQUE.ReadOnly = True
        Me.NCHEQUE.Width = 130
        '
        'PAGOSREALIZADOS
        '
        Me.PAGOSREALIZADOS.DataPropertyName = "precio"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PAGOSREALIZADOS.DefaultCellStyle = DataGridViewCellStyle6
        Me.PAGOSREALIZADOS.HeaderText = "PAGOS REALIZADOS"
        Me.PAGOSREALIZADOS.Name = "PAGOSREALIZADOS"
        Me.PAGOSREALIZADOS.ReadOnly = True
        '
        'COORDINACIÓN
        '
        Me.COORDINACIÓN.DataPropertyName = "idcoordinacion"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.COORDINACIÓN.DefaultCellStyle = DataGridViewCellStyle7
        Me.COORDINACIÓN.HeaderText = "COORDINACIÓN"
        Me.COORDINACIÓN.Name = "COORDINACIÓN"
        Me.COORDINACIÓN.ReadOnly = True
        '
        'CUENTA
        '
        Me.CUENTA.DataPropertyName = "cuentacrocc"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CUENTA.DefaultCellStyle = DataGridViewCellStyle8
        Me.CUENTA.HeaderText = "CUENTA LOCAL"
        Me.CUENTA.Name = "CUENTA"
        Me.CUENTA.ReadOnly = True
        Me.CUENTA.Width = 180
        '
        'Empresa
        '
        Me.Empresa.Controls.Add(Me.Button3)
        Me.Empresa.Controls.Add(Me.Button2)
        Me.Empresa.Controls.Add(Me.Label3)
        Me.Empresa.Controls.Add(Me.Label2)
        Me.Empresa.Controls.Add(Me.fechafintext)
        Me.Empresa.Controls.Add(Me.fechainitext)
        Me.Empresa.Controls.Add(Me.Button1)
        Me.Empresa.Location = New System.Drawing.Point(479, 24)
        Me.Empresa.Name = "Empresa"
        Me.Empresa.Size = New System.Drawing.Size(559, 127)
        Me.Empresa.TabIndex = 40
        Me.Empresa.TabStop = False
        Me.Empresa.Text = "Empresa"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(277, 90)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "IMPRIMIR"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(454, 90)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "MOSTRAR TODO"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(229, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Fecha final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fecha inicial"
        '
        'fechafintext
        '
        Me.fechafintext.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.fechafintext.Location = New System.Drawing.Point(294, 34)
        Me.fechafintext.Name = "fechafintext"
        Me.fechafintext.Size = New System.Drawing.Size(148, 20)
        Me.fechafintext.TabIndex = 5
        '
        'fechainitext
        '
        Me.fechainitext.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.fechainitext.Location = New System.Drawing.Point(78, 29)
        Me.fechainitext.Name = "fechainitext"
        Me.fechainitext.Size = New System.Drawing.Size(135, 20)
        Me.fechainitext.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(358, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Buscar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(61, 14)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(222, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 41
        Me.PictureBox13.TabStop = False
        '
        'RelacionCuotasP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1053, 557)
        Me.Controls.Add(Me.totalestxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Empresa)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RelacionCuotasP"
        Me.Text = "Relacion Cuotas Pagadas"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Empresa.ResumeLayout(False)
        Me.Empresa.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents totalestxt As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Empresa As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents fechafintext As DateTimePicker
    Friend WithEvents fechainitext As DateTimePicker
    Friend WithEvents Button1 As Button
    Friend WithEvents FACTURA As DataGridViewTextBoxColumn
    Friend WithEvents FECHA As DataGridViewTextBoxColumn
    Friend WithEvents RAZON As DataGridViewTextBoxColumn
    Friend WithEvents BANCO As DataGridViewTextBoxColumn
    Friend WithEvents NCHEQUE As DataGridViewTextBoxColumn
    Friend WithEvents PAGOSREALIZADOS As DataGridViewTextBoxColumn
    Friend WithEvents COORDINACIÓN As DataGridViewTextBoxColumn
    Friend WithEvents CUENTA As DataGridViewTextBoxColumn
    Friend WithEvents Button3 As Button
End Class
