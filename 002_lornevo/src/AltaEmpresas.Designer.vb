<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AltaEmpresas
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
        Me.Button6 = New System.Windows.Forms.Button()
        Me.idtext = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Datos = New System.Windows.Forms.GroupBox()
        Me.txtnombreem = New System.Windows.Forms.TextBox()
        Me.lblnombreem = New System.Windows.Forms.Label()
        Me.txtrazonsem = New System.Windows.Forms.TextBox()
        Me.lblrazonsem = New System.Windows.Forms.Label()
        Me.txtestadoem = New System.Windows.Forms.TextBox()
        Me.lblestadoem = New System.Windows.Forms.Label()
        Me.txtdireccionem = New System.Windows.Forms.TextBox()
        Me.lbldireccionem = New System.Windows.Forms.Label()
        Me.txttelefonoem = New System.Windows.Forms.TextBox()
        Me.lbltelefonoem = New System.Windows.Forms.Label()
        Me.txtcorreoeleem = New System.Windows.Forms.TextBox()
        Me.lblcorreoeleem = New System.Windows.Forms.Label()
        Me.txtrfc = New System.Windows.Forms.TextBox()
        Me.lblrfc = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Datos.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightGray
        Me.Button6.Location = New System.Drawing.Point(668, 64)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 60
        Me.Button6.Text = "BUSCAR"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'idtext
        '
        Me.idtext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.idtext.FormattingEnabled = True
        Me.idtext.Location = New System.Drawing.Point(593, 66)
        Me.idtext.Name = "idtext"
        Me.idtext.Size = New System.Drawing.Size(59, 21)
        Me.idtext.TabIndex = 59
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(569, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "ID"
        '
        'Datos
        '
        Me.Datos.Controls.Add(Me.txtnombreem)
        Me.Datos.Controls.Add(Me.lblnombreem)
        Me.Datos.Controls.Add(Me.txtrazonsem)
        Me.Datos.Controls.Add(Me.lblrazonsem)
        Me.Datos.Controls.Add(Me.txtestadoem)
        Me.Datos.Controls.Add(Me.lblestadoem)
        Me.Datos.Controls.Add(Me.txtdireccionem)
        Me.Datos.Controls.Add(Me.lbldireccionem)
        Me.Datos.Controls.Add(Me.txttelefonoem)
        Me.Datos.Controls.Add(Me.lbltelefonoem)
        Me.Datos.Controls.Add(Me.txtcorreoeleem)
        Me.Datos.Controls.Add(Me.lblcorreoeleem)
        Me.Datos.Controls.Add(Me.txtrfc)
        Me.Datos.Controls.Add(Me.lblrfc)
        Me.Datos.Location = New System.Drawing.Point(349, 100)
        Me.Datos.Name = "Datos"
        Me.Datos.Size = New System.Drawing.Size(394, 250)
        Me.Datos.TabIndex = 57
        Me.Datos.TabStop = False
        Me.Datos.Text = "EMPRESAS"
        '
        'txtnombreem
        '
        Me.txtnombreem.Location = New System.Drawing.Point(130, 30)
        Me.txtnombreem.Name = "txtnombreem"
        Me.txtnombreem.Size = New System.Drawing.Size(230, 20)
        Me.txtnombreem.TabIndex = 20
        '
        'lblnombreem
        '
        Me.lblnombreem.AutoSize = True
        Me.lblnombreem.Location = New System.Drawing.Point(20, 30)
        Me.lblnombreem.Name = "lblnombreem"
        Me.lblnombreem.Size = New System.Drawing.Size(90, 13)
        Me.lblnombreem.TabIndex = 40
        Me.lblnombreem.Text = "NOMBRE"
        '
        'txtrazonsem
        '
        Me.txtrazonsem.Location = New System.Drawing.Point(130, 60)
        Me.txtrazonsem.Name = "txtrazonsem"
        Me.txtrazonsem.Size = New System.Drawing.Size(230, 20)
        Me.txtrazonsem.TabIndex = 21
        '
        'lblrazonsem
        '
        Me.lblrazonsem.AutoSize = True
        Me.lblrazonsem.Location = New System.Drawing.Point(20, 60)
        Me.lblrazonsem.Name = "lblrazonsem"
        Me.lblrazonsem.Size = New System.Drawing.Size(90, 13)
        Me.lblrazonsem.TabIndex = 41
        Me.lblrazonsem.Text = "RAZÓN SOCIAL"
        '
        'txtestadoem
        '
        Me.txtestadoem.Location = New System.Drawing.Point(130, 90)
        Me.txtestadoem.Name = "txtestadoem"
        Me.txtestadoem.Size = New System.Drawing.Size(230, 20)
        Me.txtestadoem.TabIndex = 22
        '
        'lblestadoem
        '
        Me.lblestadoem.AutoSize = True
        Me.lblestadoem.Location = New System.Drawing.Point(20, 90)
        Me.lblestadoem.Name = "lblestadoem"
        Me.lblestadoem.Size = New System.Drawing.Size(90, 13)
        Me.lblestadoem.TabIndex = 42
        Me.lblestadoem.Text = "CIUDAD"
        '
        'txtdireccionem
        '
        Me.txtdireccionem.Location = New System.Drawing.Point(130, 120)
        Me.txtdireccionem.Name = "txtdireccionem"
        Me.txtdireccionem.Size = New System.Drawing.Size(230, 20)
        Me.txtdireccionem.TabIndex = 23
        '
        'lbldireccionem
        '
        Me.lbldireccionem.AutoSize = True
        Me.lbldireccionem.Location = New System.Drawing.Point(20, 120)
        Me.lbldireccionem.Name = "lbldireccionem"
        Me.lbldireccionem.Size = New System.Drawing.Size(90, 13)
        Me.lbldireccionem.TabIndex = 43
        Me.lbldireccionem.Text = "DIRECCIÓN"
        '
        'txttelefonoem
        '
        Me.txttelefonoem.Location = New System.Drawing.Point(130, 150)
        Me.txttelefonoem.Name = "txttelefonoem"
        Me.txttelefonoem.Size = New System.Drawing.Size(230, 20)
        Me.txttelefonoem.TabIndex = 24
        '
        'lbltelefonoem
        '
        Me.lbltelefonoem.AutoSize = True
        Me.lbltelefonoem.Location = New System.Drawing.Point(20, 150)
        Me.lbltelefonoem.Name = "lbltelefonoem"
        Me.lbltelefonoem.Size = New System.Drawing.Size(90, 13)
        Me.lbltelefonoem.TabIndex = 44
        Me.lbltelefonoem.Text = "TELÉFONO"
        '
        'txtcorreoeleem
        '
        Me.txtcorreoeleem.Location = New System.Drawing.Point(130, 180)
        Me.txtcorreoeleem.Name = "txtcorreoeleem"
        Me.txtcorreoeleem.Size = New System.Drawing.Size(230, 20)
        Me.txtcorreoeleem.TabIndex = 25
        '
        'lblcorreoeleem
        '
        Me.lblcorreoeleem.AutoSize = True
        Me.lblcorreoeleem.Location = New System.Drawing.Point(20, 180)
        Me.lblcorreoeleem.Name = "lblcorreoeleem"
        Me.lblcorreoeleem.Size = New System.Drawing.Size(90, 13)
        Me.lblcorreoeleem.TabIndex = 45
        Me.lblcorreoeleem.Text = "CORREO"
        '
        'txtrfc
        '
        Me.txtrfc.Location = New System.Drawing.Point(130, 210)
        Me.txtrfc.Name = "txtrfc"
        Me.txtrfc.Size = New System.Drawing.Size(230, 20)
        Me.txtrfc.TabIndex = 26
        '
        'lblrfc
        '
        Me.lblrfc.AutoSize = True
        Me.lblrfc.Location = New System.Drawing.Point(20, 210)
        Me.lblrfc.Name = "lblrfc"
        Me.lblrfc.Size = New System.Drawing.Size(90, 13)
        Me.lblrfc.TabIndex = 46
        Me.lblrfc.Text = "RFC"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.Location = New System.Drawing.Point(668, 640)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 56
        Me.Button5.Text = "ELIMINAR"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(23, 360)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(720, 271)
        Me.DataGridView1.TabIndex = 55
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Location = New System.Drawing.Point(411, 640)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "EDITAR"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Location = New System.Drawing.Point(317, 640)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "NUEVO"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Location = New System.Drawing.Point(223, 640)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "AGREGAR"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(76, 45)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(222, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 51
        Me.PictureBox13.TabStop = False
        '
        'AltaEmpresas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(790, 680)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.idtext)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Datos)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox13)
        Me.Name = "AltaEmpresas"
        Me.Text = "Alta Empresas"
        Me.Datos.ResumeLayout(False)
        Me.Datos.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As Button
    Friend WithEvents idtext As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Datos As GroupBox
    Friend WithEvents txtnombreem As TextBox
    Friend WithEvents lblnombreem As Label
    Friend WithEvents txtrazonsem As TextBox
    Friend WithEvents lblrazonsem As Label
    Friend WithEvents txtestadoem As TextBox
    Friend WithEvents lblestadoem As Label
    Friend WithEvents txtdireccionem As TextBox
    Friend WithEvents lbldireccionem As Label
    Friend WithEvents txttelefonoem As TextBox
    Friend WithEvents lbltelefonoem As Label
    Friend WithEvents txtcorreoeleem As TextBox
    Friend WithEvents lblcorreoeleem As Label
    Friend WithEvents txtrfc As TextBox
    Friend WithEvents lblrfc As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox13 As PictureBox
End Class
