<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class seccion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(seccion))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformeFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturasPorCoordinaciónYFechasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturasPorEmpresasYFechasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelaciónDeFacturasPagadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformesCuotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuotasPorCoordinaciónYFechasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuotasPorEmpresasYFechasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelacónDeCuotasPagadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuevaFacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuevaCuotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarCuotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagarCuotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmpresasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaEmpresasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoordinacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaCoordinacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaConceptosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaConceptosDeFacturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaConceptosDeCuotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BancosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaBancosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(234, 268)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "SINDICATO NACIONAL "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(179, 292)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(264, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "OBREROS UNIDOS DEL SECTOR PRODUCTIVO"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.FacturasToolStripMenuItem, Me.CuotasToolStripMenuItem, Me.EmpresasToolStripMenuItem, Me.CoordinacionesToolStripMenuItem, Me.AltaConceptosToolStripMenuItem, Me.BancosToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(630, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformeFacturasToolStripMenuItem, Me.InformesCuotasToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Image = My.Resources.Resources.iconfinder_Sketching_1562692
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'InformeFacturasToolStripMenuItem
        '
        Me.InformeFacturasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacturasPorCoordinaciónYFechasToolStripMenuItem, Me.FacturasPorEmpresasYFechasToolStripMenuItem, Me.RelaciónDeFacturasPagadasToolStripMenuItem})
        Me.InformeFacturasToolStripMenuItem.Name = "InformeFacturasToolStripMenuItem"
        Me.InformeFacturasToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.InformeFacturasToolStripMenuItem.Text = "Informe Facturas"
        '
        'FacturasPorCoordinaciónYFechasToolStripMenuItem
        '
        Me.FacturasPorCoordinaciónYFechasToolStripMenuItem.Name = "FacturasPorCoordinaciónYFechasToolStripMenuItem"
        Me.FacturasPorCoordinaciónYFechasToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.FacturasPorCoordinaciónYFechasToolStripMenuItem.Text = "Facturas por Coordinación y Fechas"
        '
        'FacturasPorEmpresasYFechasToolStripMenuItem
        '
        Me.FacturasPorEmpresasYFechasToolStripMenuItem.Name = "FacturasPorEmpresasYFechasToolStripMenuItem"
        Me.FacturasPorEmpresasYFechasToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.FacturasPorEmpresasYFechasToolStripMenuItem.Text = "Facturas por Empresas y Fechas"
        '
        'RelaciónDeFacturasPagadasToolStripMenuItem
        '
        Me.RelaciónDeFacturasPagadasToolStripMenuItem.Name = "RelaciónDeFacturasPagadasToolStripMenuItem"
        Me.RelaciónDeFacturasPagadasToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.RelaciónDeFacturasPagadasToolStripMenuItem.Text = "Relación de Facturas Pagadas"
        '
        'InformesCuotasToolStripMenuItem
        '
        Me.InformesCuotasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CuotasPorCoordinaciónYFechasToolStripMenuItem, Me.CuotasPorEmpresasYFechasToolStripMenuItem, Me.RelacónDeCuotasPagadasToolStripMenuItem})
        Me.InformesCuotasToolStripMenuItem.Name = "InformesCuotasToolStripMenuItem"
        Me.InformesCuotasToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.InformesCuotasToolStripMenuItem.Text = "Informes Cuotas"
        '
        'CuotasPorCoordinaciónYFechasToolStripMenuItem
        '
        Me.CuotasPorCoordinaciónYFechasToolStripMenuItem.Name = "CuotasPorCoordinaciónYFechasToolStripMenuItem"
        Me.CuotasPorCoordinaciónYFechasToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.CuotasPorCoordinaciónYFechasToolStripMenuItem.Text = "Cuotas por Coordinación y Fechas"
        '
        'CuotasPorEmpresasYFechasToolStripMenuItem
        '
        Me.CuotasPorEmpresasYFechasToolStripMenuItem.Name = "CuotasPorEmpresasYFechasToolStripMenuItem"
        Me.CuotasPorEmpresasYFechasToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.CuotasPorEmpresasYFechasToolStripMenuItem.Text = "Cuotas por Empresas y Fechas"
        '
        'RelacónDeCuotasPagadasToolStripMenuItem
        '
        Me.RelacónDeCuotasPagadasToolStripMenuItem.Name = "RelacónDeCuotasPagadasToolStripMenuItem"
        Me.RelacónDeCuotasPagadasToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.RelacónDeCuotasPagadasToolStripMenuItem.Text = "Relacón de Cuotas Pagadas"
        '
        'FacturasToolStripMenuItem
        '
        Me.FacturasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaFacturaToolStripMenuItem, Me.EditarFacturasToolStripMenuItem, Me.PagarFacturasToolStripMenuItem})
        Me.FacturasToolStripMenuItem.Image = My.Resources.Resources.iconfinder_Logo_Design_1562698
        Me.FacturasToolStripMenuItem.Name = "FacturasToolStripMenuItem"
        Me.FacturasToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.FacturasToolStripMenuItem.Text = "Facturas"
        '
        'NuevaFacturaToolStripMenuItem
        '
        Me.NuevaFacturaToolStripMenuItem.Name = "NuevaFacturaToolStripMenuItem"
        Me.NuevaFacturaToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.NuevaFacturaToolStripMenuItem.Text = "Nueva Factura"
        '
        'EditarFacturasToolStripMenuItem
        '
        Me.EditarFacturasToolStripMenuItem.Name = "EditarFacturasToolStripMenuItem"
        Me.EditarFacturasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.EditarFacturasToolStripMenuItem.Text = "Editar Facturas, Cancelar"
        '
        'PagarFacturasToolStripMenuItem
        '
        Me.PagarFacturasToolStripMenuItem.Name = "PagarFacturasToolStripMenuItem"
        Me.PagarFacturasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.PagarFacturasToolStripMenuItem.Text = "Pagar Facturas"
        '
        'CuotasToolStripMenuItem
        '
        Me.CuotasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaCuotaToolStripMenuItem, Me.EditarCuotaToolStripMenuItem, Me.PagarCuotasToolStripMenuItem})
        Me.CuotasToolStripMenuItem.Image = My.Resources.Resources.iconfinder_Know_1562699
        Me.CuotasToolStripMenuItem.Name = "CuotasToolStripMenuItem"
        Me.CuotasToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.CuotasToolStripMenuItem.Text = "Cuotas"
        '
        'NuevaCuotaToolStripMenuItem
        '
        Me.NuevaCuotaToolStripMenuItem.Name = "NuevaCuotaToolStripMenuItem"
        Me.NuevaCuotaToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.NuevaCuotaToolStripMenuItem.Text = "Nueva Cuota"
        '
        'EditarCuotaToolStripMenuItem
        '
        Me.EditarCuotaToolStripMenuItem.Name = "EditarCuotaToolStripMenuItem"
        Me.EditarCuotaToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.EditarCuotaToolStripMenuItem.Text = "Editar Cuota, Cancelar"
        '
        'PagarCuotasToolStripMenuItem
        '
        Me.PagarCuotasToolStripMenuItem.Name = "PagarCuotasToolStripMenuItem"
        Me.PagarCuotasToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PagarCuotasToolStripMenuItem.Text = "Pagar Cuotas"
        '
        'EmpresasToolStripMenuItem
        '
        Me.EmpresasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaEmpresasToolStripMenuItem})
        Me.EmpresasToolStripMenuItem.Image = My.Resources.Resources.iconfinder_Branding_1562683
        Me.EmpresasToolStripMenuItem.Name = "EmpresasToolStripMenuItem"
        Me.EmpresasToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.EmpresasToolStripMenuItem.Text = "Empresas"
        '
        'AltaEmpresasToolStripMenuItem
        '
        Me.AltaEmpresasToolStripMenuItem.Name = "AltaEmpresasToolStripMenuItem"
        Me.AltaEmpresasToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AltaEmpresasToolStripMenuItem.Text = "Alta Empresas"
        '
        'CoordinacionesToolStripMenuItem
        '
        Me.CoordinacionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaCoordinacionesToolStripMenuItem})
        Me.CoordinacionesToolStripMenuItem.Image = My.Resources.Resources.iconfinder_Build_1562682
        Me.CoordinacionesToolStripMenuItem.Name = "CoordinacionesToolStripMenuItem"
        Me.CoordinacionesToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.CoordinacionesToolStripMenuItem.Text = "Coordinaciones"
        '
        'AltaCoordinacionesToolStripMenuItem
        '
        Me.AltaCoordinacionesToolStripMenuItem.Name = "AltaCoordinacionesToolStripMenuItem"
        Me.AltaCoordinacionesToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AltaCoordinacionesToolStripMenuItem.Text = "Alta Coordinaciones"
        '
        'AltaConceptosToolStripMenuItem
        '
        Me.AltaConceptosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaConceptosDeFacturasToolStripMenuItem, Me.AltaConceptosDeCuotasToolStripMenuItem})
        Me.AltaConceptosToolStripMenuItem.Image = My.Resources.Resources.iconfinder_Expand_1562709
        Me.AltaConceptosToolStripMenuItem.Name = "AltaConceptosToolStripMenuItem"
        Me.AltaConceptosToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.AltaConceptosToolStripMenuItem.Text = "Conceptos"
        '
        'AltaConceptosDeFacturasToolStripMenuItem
        '
        Me.AltaConceptosDeFacturasToolStripMenuItem.Name = "AltaConceptosDeFacturasToolStripMenuItem"
        Me.AltaConceptosDeFacturasToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AltaConceptosDeFacturasToolStripMenuItem.Text = "Alta Conceptos de Facturas"
        '
        'AltaConceptosDeCuotasToolStripMenuItem
        '
        Me.AltaConceptosDeCuotasToolStripMenuItem.Name = "AltaConceptosDeCuotasToolStripMenuItem"
        Me.AltaConceptosDeCuotasToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AltaConceptosDeCuotasToolStripMenuItem.Text = "Alta Conceptos de Cuotas"
        '
        'BancosToolStripMenuItem
        '
        Me.BancosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaBancosToolStripMenuItem})
        Me.BancosToolStripMenuItem.Image = My.Resources.Resources.iconfinder_advantage_payment_way_1034362
        Me.BancosToolStripMenuItem.Name = "BancosToolStripMenuItem"
        Me.BancosToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.BancosToolStripMenuItem.Text = "Bancos"
        '
        'AltaBancosToolStripMenuItem
        '
        Me.AltaBancosToolStripMenuItem.Name = "AltaBancosToolStripMenuItem"
        Me.AltaBancosToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AltaBancosToolStripMenuItem.Text = "Alta Bancos"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.antorcha
        Me.PictureBox13.Location = New System.Drawing.Point(205, 119)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(208, 123)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 3
        Me.PictureBox13.TabStop = False
        '
        'seccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(630, 465)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "seccion"
        Me.Text = "SECCIÓN"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformeFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuevaFacturaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditarFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PagarFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CuotasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuevaCuotaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditarCuotaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PagarCuotasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EmpresasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaEmpresasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CoordinacionesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaCoordinacionesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaConceptosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaConceptosDeFacturasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaConceptosDeCuotasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformesCuotasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacturasPorCoordinaciónYFechasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FacturasPorEmpresasYFechasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CuotasPorCoordinaciónYFechasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CuotasPorEmpresasYFechasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RelaciónDeFacturasPagadasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RelacónDeCuotasPagadasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BancosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaBancosToolStripMenuItem As ToolStripMenuItem
End Class
