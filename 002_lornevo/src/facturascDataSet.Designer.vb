Option Strict Off
Option Explicit On

Partial Public Class facturascDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Bancos")) Is Nothing) Then
                MyBase.Tables.Add(New BancosDataTable(ds.Tables("Bancos")))
            End If
            If (Not (ds.Tables("conseptos")) Is Nothing) Then
                MyBase.Tables.Add(New conseptosDataTable(ds.Tables("conseptos")))
            End If
            If (Not (ds.Tables("conseptosc")) Is Nothing) Then
                MyBase.Tables.Add(New conseptoscDataTable(ds.Tables("conseptosc")))
            End If
            If (Not (ds.Tables("coordinacion")) Is Nothing) Then
                MyBase.Tables.Add(New coordinacionDataTable(ds.Tables("coordinacion")))
            End If
            If (Not (ds.Tables("cuota")) Is Nothing) Then
                MyBase.Tables.Add(New cuotaDataTable(ds.Tables("cuota")))
            End If
            If (Not (ds.Tables("depositos")) Is Nothing) Then
                MyBase.Tables.Add(New depositosDataTable(ds.Tables("depositos")))
            End If
            If (Not (ds.Tables("detallecuo")) Is Nothing) Then
                MyBase.Tables.Add(New detallecuoDataTable(ds.Tables("detallecuo")))
            End If
            If (Not (ds.Tables("detallefac")) Is Nothing) Then
                MyBase.Tables.Add(New detallefacDataTable(ds.Tables("detallefac")))
            End If
            If (Not (ds.Tables("dtpcuo")) Is Nothing) Then
                MyBase.Tables.Add(New dtpcuoDataTable(ds.Tables("dtpcuo")))
            End If
            If (Not (ds.Tables("dtpfac")) Is Nothing) Then
                MyBase.Tables.Add(New dtpfacDataTable(ds.Tables("dtpfac")))
            End If
            If (Not (ds.Tables("empresa")) Is Nothing) Then
                MyBase.Tables.Add(New empresaDataTable(ds.Tables("empresa")))
            End If
            If (Not (ds.Tables("estatus")) Is Nothing) Then
                MyBase.Tables.Add(New estatusDataTable(ds.Tables("estatus")))
            End If
            If (Not (ds.Tables("facturas")) Is Nothing) Then
                MyBase.Tables.Add(New facturasDataTable(ds.Tables("facturas")))
            End If
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("cuotatotales")) Is Nothing) Then
                MyBase.Tables.Add(New cuotatotalesDataTable(ds.Tables("cuotatotales")))
            End If
            If (Not (ds.Tables("cutasPagadas")) Is Nothing) Then
                MyBase.Tables.Add(New cutasPagadasDataTable(ds.Tables("cutasPagadas")))
            End If
            If (Not (ds.Tables("d_facturas")) Is Nothing) Then
                MyBase.Tables.Add(New d_facturasDataTable(ds.Tables("d_facturas")))
            End If
            If (Not (ds.Tables("facturaPagadas")) Is Nothing) Then
                MyBase.Tables.Add(New facturaPagadasDataTable(ds.Tables("facturaPagadas")))
            End If
            If (Not (ds.Tables("facturatotales")) Is Nothing) Then
                MyBase.Tables.Add(New facturatotalesDataTable(ds.Tables("facturatotales")))
            End If
            If (Not (ds.Tables("vista_depositos")) Is Nothing) Then
                MyBase.Tables.Add(New vista_depositosDataTable(ds.Tables("vista_depositos")))
            End If
            If (Not (ds.Tables("Detalles_Cuota")) Is Nothing) Then
                MyBase.Tables.Add(New Detalles_CuotaDataTable(ds.Tables("Detalles_Cuota")))
            End If
            If (Not (ds.Tables("Detalles_Factura")) Is Nothing) Then
                MyBase.Tables.Add(New Detalles_FacturaDataTable(ds.Tables("Detalles_Factura")))
            End If
            If (Not (ds.Tables("Encabezado_Cuotas")) Is Nothing) Then
                MyBase.Tables.Add(New Encabezado_CuotasDataTable(ds.Tables("Encabezado_Cuotas")))
            End If
            If (Not (ds.Tables("Encabezado_Factura")) Is Nothing) Then
                MyBase.Tables.Add(New Encabezado_FacturaDataTable(ds.Tables("Encabezado_Factura")))
            End If
            If (Not (ds.Tables("Informe_Cuotas")) Is Nothing) Then
                MyBase.Tables.Add(New Informe_CuotasDataTable(ds.Tables("Informe_Cuotas")))
            End If
            If (Not (ds.Tables("Informe_Facturas")) Is Nothing) Then
                MyBase.Tables.Add(New Informe_FacturasDataTable(ds.Tables("Informe_Facturas")))
            End If
            If (Not (ds.Tables("SP_CONSULTA_FCATURAS_CONCEP")) Is Nothing) Then
                MyBase.Tables.Add(New SP_CONSULTA_FCATURAS_CONCEPDataTable(ds.Tables("SP_CONSULTA_FCATURAS_CONCEP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBancos = CType(MyBase.Tables("Bancos"),BancosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBancos) Is Nothing) Then
                Me.tableBancos.InitVars
            End If
        End If
        Me.tableconseptos = CType(MyBase.Tables("conseptos"),conseptosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconseptos) Is Nothing) Then
                Me.tableconseptos.InitVars
            End If
        End If
        Me.tableconseptosc = CType(MyBase.Tables("conseptosc"),conseptoscDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconseptosc) Is Nothing) Then
                Me.tableconseptosc.InitVars
            End If
        End If
        Me.tablecoordinacion = CType(MyBase.Tables("coordinacion"),coordinacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoordinacion) Is Nothing) Then
                Me.tablecoordinacion.InitVars
            End If
        End If
        Me.tablecuota = CType(MyBase.Tables("cuota"),cuotaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecuota) Is Nothing) Then
                Me.tablecuota.InitVars
            End If
        End If
        Me.tabledepositos = CType(MyBase.Tables("depositos"),depositosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledepositos) Is Nothing) Then
                Me.tabledepositos.InitVars
            End If
        End If
        Me.tabledetallecuo = CType(MyBase.Tables("detallecuo"),detallecuoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledetallecuo) Is Nothing) Then
                Me.tabledetallecuo.InitVars
            End If
        End If
        Me.tabledetallefac = CType(MyBase.Tables("detallefac"),detallefacDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledetallefac) Is Nothing) Then
                Me.tabledetallefac.InitVars
            End If
        End If
        Me.tabledtpcuo = CType(MyBase.Tables("dtpcuo"),dtpcuoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtpcuo) Is Nothing) Then
                Me.tabledtpcuo.InitVars
            End If
        End If
        Me.tabledtpfac = CType(MyBase.Tables("dtpfac"),dtpfacDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtpfac) Is Nothing) Then
                Me.tabledtpfac.InitVars
            End If
        End If
        Me.tableempresa = CType(MyBase.Tables("empresa"),empresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableempresa) Is Nothing) Then
                Me.tableempresa.InitVars
            End If
        End If
        Me.tableestatus = CType(MyBase.Tables("estatus"),estatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestatus) Is Nothing) Then
                Me.tableestatus.InitVars
            End If
        End If
        Me.tablefacturas = CType(MyBase.Tables("facturas"),facturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefacturas) Is Nothing) Then
                Me.tablefacturas.InitVars
            End If
        End If
        Me.tableusuarios = CType(MyBase.Tables("usuarios"),usuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuarios) Is Nothing) Then
                Me.tableusuarios.InitVars
            End If
        End If
        Me.tablecuotatotales = CType(MyBase.Tables("cuotatotales"),cuotatotalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecuotatotales) Is Nothing) Then
                Me.tablecuotatotales.InitVars
            End If
        End If
        Me.tablecutasPagadas = CType(MyBase.Tables("cutasPagadas"),cutasPagadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecutasPagadas) Is Nothing) Then
                Me.tablecutasPagadas.InitVars
            End If
        End If
        Me.tabled_facturas = CType(MyBase.Tables("d_facturas"),d_facturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabled_facturas) Is Nothing) Then
                Me.tabled_facturas.InitVars
            End If
        End If
        Me.tablefacturaPagadas = CType(MyBase.Tables("facturaPagadas"),facturaPagadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefacturaPagadas) Is Nothing) Then
                Me.tablefacturaPagadas.InitVars
            End If
        End If
        Me.tablefacturatotales = CType(MyBase.Tables("facturatotales"),facturatotalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefacturatotales) Is Nothing) Then
                Me.tablefacturatotales.InitVars
            End If
        End If
        Me.tablevista_depositos = CType(MyBase.Tables("vista_depositos"),vista_depositosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevista_depositos) Is Nothing) Then
                Me.tablevista_depositos.InitVars
            End If
        End If
        Me.tableDetalles_Cuota = CType(MyBase.Tables("Detalles_Cuota"),Detalles_CuotaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalles_Cuota) Is Nothing) Then
                Me.tableDetalles_Cuota.InitVars
            End If
        End If
        Me.tableDetalles_Factura = CType(MyBase.Tables("Detalles_Factura"),Detalles_FacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalles_Factura) Is Nothing) Then
                Me.tableDetalles_Factura.InitVars
            End If
        End If
        Me.tableEncabezado_Cuotas = CType(MyBase.Tables("Encabezado_Cuotas"),Encabezado_CuotasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncabezado_Cuotas) Is Nothing) Then
                Me.tableEncabezado_Cuotas.InitVars
            End If
        End If
        Me.tableEncabezado_Factura = CType(MyBase.Tables("Encabezado_Factura"),Encabezado_FacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncabezado_Factura) Is Nothing) Then
                Me.tableEncabezado_Factura.InitVars
            End If
        End If
        Me.tableInforme_Cuotas = CType(MyBase.Tables("Informe_Cuotas"),Informe_CuotasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInforme_Cuotas) Is Nothing) Then
                Me.tableInforme_Cuotas.InitVars
            End If
        End If
        Me.tableInforme_Facturas = CType(MyBase.Tables("Informe_Facturas"),Informe_FacturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInforme_Facturas) Is Nothing) Then
                Me.tableInforme_Facturas.InitVars
            End If
        End If
        Me.tableSP_CONSULTA_FCATURAS_CONCEP = CType(MyBase.Tables("SP_CONSULTA_FCATURAS_CONCEP"),SP_CONSULTA_FCATURAS_CONCEPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSP_CONSULTA_FCATURAS_CONCEP) Is Nothing) Then
                Me.tableSP_CONSULTA_FCATURAS_CONCEP.InitVars
            End If
        End If
        Me.relationFK__cuota__idcoordin__4316F928 = Me.Relations("FK__cuota__idcoordin__4316F928")
        Me.relationFK__cuota__idempresa__440B1D61 = Me.Relations("FK__cuota__idempresa__440B1D61")
        Me.relationFK__cuota__idstatus__44FF419A = Me.Relations("FK__cuota__idstatus__44FF419A")
        Me.relationFK__detallecu__idcon__45F365D3 = Me.Relations("FK__detallecu__idcon__45F365D3")
        Me.relationFK__detallecu__idcuo__46E78A0C = Me.Relations("FK__detallecu__idcuo__46E78A0C")
        Me.relationFK__detallefa__idcon__47DBAE45 = Me.Relations("FK__detallefa__idcon__47DBAE45")
        Me.relationFK__detallefa__idfac__48CFD27E = Me.Relations("FK__detallefa__idfac__48CFD27E")
        Me.relationFK__dtpcuo__idcuota__49C3F6B7 = Me.Relations("FK__dtpcuo__idcuota__49C3F6B7")
        Me.relationFK__dtpfac__idfactur__4AB81AF0 = Me.Relations("FK__dtpfac__idfactur__4AB81AF0")
        Me.relationFK__facturas__idcoor__4BAC3F29 = Me.Relations("FK__facturas__idcoor__4BAC3F29")
        Me.relationFK__facturas__idempr__4CA06362 = Me.Relations("FK__facturas__idempr__4CA06362")
        Me.relationFK__facturas__idstat__4D94879B = Me.Relations("FK__facturas__idstat__4D94879B")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "facturascDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/facturascDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBancos = New BancosDataTable()
        MyBase.Tables.Add(Me.tableBancos)
        Me.tableconseptos = New conseptosDataTable()
        MyBase.Tables.Add(Me.tableconseptos)
        Me.tableconseptosc = New conseptoscDataTable()
        MyBase.Tables.Add(Me.tableconseptosc)
        Me.tablecoordinacion = New coordinacionDataTable()
        MyBase.Tables.Add(Me.tablecoordinacion)
        Me.tablecuota = New cuotaDataTable()
        MyBase.Tables.Add(Me.tablecuota)
        Me.tabledepositos = New depositosDataTable()
        MyBase.Tables.Add(Me.tabledepositos)
        Me.tabledetallecuo = New detallecuoDataTable()
        MyBase.Tables.Add(Me.tabledetallecuo)
        Me.tabledetallefac = New detallefacDataTable()
        MyBase.Tables.Add(Me.tabledetallefac)
        Me.tabledtpcuo = New dtpcuoDataTable()
        MyBase.Tables.Add(Me.tabledtpcuo)
        Me.tabledtpfac = New dtpfacDataTable()
        MyBase.Tables.Add(Me.tabledtpfac)
        Me.tableempresa = New empresaDataTable()
        MyBase.Tables.Add(Me.tableempresa)
        Me.tableestatus = New estatusDataTable()
        MyBase.Tables.Add(Me.tableestatus)
        Me.tablefacturas = New facturasDataTable()
        MyBase.Tables.Add(Me.tablefacturas)
        Me.tableusuarios = New usuariosDataTable()
        MyBase.Tables.Add(Me.tableusuarios)
        Me.tablecuotatotales = New cuotatotalesDataTable()
        MyBase.Tables.Add(Me.tablecuotatotales)
        Me.tablecutasPagadas = New cutasPagadasDataTable()
        MyBase.Tables.Add(Me.tablecutasPagadas)
        Me.tabled_facturas = New d_facturasDataTable()
        MyBase.Tables.Add(Me.tabled_facturas)
        Me.tablefacturaPagadas = New facturaPagadasDataTable()
        MyBase.Tables.Add(Me.tablefacturaPagadas)
        Me.tablefacturatotales = New facturatotalesDataTable()
        MyBase.Tables.Add(Me.tablefacturatotales)
        Me.tablevista_depositos = New vista_depositosDataTable()
        MyBase.Tables.Add(Me.tablevista_depositos)
        Me.tableDetalles_Cuota = New Detalles_CuotaDataTable()
        MyBase.Tables.Add(Me.tableDetalles_Cuota)
        Me.tableDetalles_Factura = New Detalles_FacturaDataTable()
        MyBase.Tables.Add(Me.tableDetalles_Factura)
        Me.tableEncabezado_Cuotas = New Encabezado_CuotasDataTable()
        MyBase.Tables.Add(Me.tableEncabezado_Cuotas)
        Me.tableEncabezado_Factura = New Encabezado_FacturaDataTable()
        MyBase.Tables.Add(Me.tableEncabezado_Factura)
        Me.tableInforme_Cuotas = New Informe_CuotasDataTable()
        MyBase.Tables.Add(Me.tableInforme_Cuotas)
        Me.tableInforme_Facturas = New Informe_FacturasDataTable()
        MyBase.Tables.Add(Me.tableInforme_Facturas)
        Me.tableSP_CONSULTA_FCATURAS_CONCEP = New SP_CONSULTA_FCATURAS_CONCEPDataTable()
        MyBase.Tables.Add(Me.tableSP_CONSULTA_FCATURAS_CONCEP)
        Me.relationFK__cuota__idcoordin__4316F928 = New Global.System.Data.DataRelation("FK__cuota__idcoordin__4316F928", New Global.System.Data.DataColumn() {Me.tablecoordinacion.idcoordinacionColumn}, New Global.System.Data.DataColumn() {Me.tablecuota.idcoordinacionColumn}, false)
        Me.Relations.Add(Me.relationFK__cuota__idcoordin__4316F928)
        Me.relationFK__cuota__idempresa__440B1D61 = New Global.System.Data.DataRelation("FK__cuota__idempresa__440B1D61", New Global.System.Data.DataColumn() {Me.tableempresa.idempresaColumn}, New Global.System.Data.DataColumn() {Me.tablecuota.idempresaColumn}, false)
        Me.Relations.Add(Me.relationFK__cuota__idempresa__440B1D61)
        Me.relationFK__cuota__idstatus__44FF419A = New Global.System.Data.DataRelation("FK__cuota__idstatus__44FF419A", New Global.System.Data.DataColumn() {Me.tableestatus.idstatusColumn}, New Global.System.Data.DataColumn() {Me.tablecuota.idstatusColumn}, false)
        Me.Relations.Add(Me.relationFK__cuota__idstatus__44FF419A)
        Me.relationFK__detallecu__idcon__45F365D3 = New Global.System.Data.DataRelation("FK__detallecu__idcon__45F365D3", New Global.System.Data.DataColumn() {Me.tableconseptosc.idconseptosColumn}, New Global.System.Data.DataColumn() {Me.tabledetallecuo.idconseptosColumn}, false)
        Me.Relations.Add(Me.relationFK__detallecu__idcon__45F365D3)
        Me.relationFK__detallecu__idcuo__46E78A0C = New Global.System.Data.DataRelation("FK__detallecu__idcuo__46E78A0C", New Global.System.Data.DataColumn() {Me.tablecuota.idcuotaColumn}, New Global.System.Data.DataColumn() {Me.tabledetallecuo.idcuotaColumn}, false)
        Me.Relations.Add(Me.relationFK__detallecu__idcuo__46E78A0C)
        Me.relationFK__detallefa__idcon__47DBAE45 = New Global.System.Data.DataRelation("FK__detallefa__idcon__47DBAE45", New Global.System.Data.DataColumn() {Me.tableconseptos.idconseptosColumn}, New Global.System.Data.DataColumn() {Me.tabledetallefac.idconseptosColumn}, false)
        Me.Relations.Add(Me.relationFK__detallefa__idcon__47DBAE45)
        Me.relationFK__detallefa__idfac__48CFD27E = New Global.System.Data.DataRelation("FK__detallefa__idfac__48CFD27E", New Global.System.Data.DataColumn() {Me.tablefacturas.idfacturasColumn}, New Global.System.Data.DataColumn() {Me.tabledetallefac.idfacturasColumn}, false)
        Me.Relations.Add(Me.relationFK__detallefa__idfac__48CFD27E)
        Me.relationFK__dtpcuo__idcuota__49C3F6B7 = New Global.System.Data.DataRelation("FK__dtpcuo__idcuota__49C3F6B7", New Global.System.Data.DataColumn() {Me.tablecuota.idcuotaColumn}, New Global.System.Data.DataColumn() {Me.tabledtpcuo.idcuotaColumn}, false)
        Me.Relations.Add(Me.relationFK__dtpcuo__idcuota__49C3F6B7)
        Me.relationFK__dtpfac__idfactur__4AB81AF0 = New Global.System.Data.DataRelation("FK__dtpfac__idfactur__4AB81AF0", New Global.System.Data.DataColumn() {Me.tablefacturas.idfacturasColumn}, New Global.System.Data.DataColumn() {Me.tabledtpfac.idfacturaColumn}, false)
        Me.Relations.Add(Me.relationFK__dtpfac__idfactur__4AB81AF0)
        Me.relationFK__facturas__idcoor__4BAC3F29 = New Global.System.Data.DataRelation("FK__facturas__idcoor__4BAC3F29", New Global.System.Data.DataColumn() {Me.tablecoordinacion.idcoordinacionColumn}, New Global.System.Data.DataColumn() {Me.tablefacturas.idcoordinacionColumn}, false)
        Me.Relations.Add(Me.relationFK__facturas__idcoor__4BAC3F29)
        Me.relationFK__facturas__idempr__4CA06362 = New Global.System.Data.DataRelation("FK__facturas__idempr__4CA06362", New Global.System.Data.DataColumn() {Me.tableempresa.idempresaColumn}, New Global.System.Data.DataColumn() {Me.tablefacturas.idempresaColumn}, false)
        Me.Relations.Add(Me.relationFK__facturas__idempr__4CA06362)
        Me.relationFK__facturas__idstat__4D94879B = New Global.System.Data.DataRelation("FK__facturas__idstat__4D94879B", New Global.System.Data.DataColumn() {Me.tableestatus.idstatusColumn}, New Global.System.Data.DataColumn() {Me.tablefacturas.idstatusColumn}, false)
        Me.Relations.Add(Me.relationFK__facturas__idstat__4D94879B)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBancos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeconseptos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeconseptosc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializecoordinacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializecuota() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedepositos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedetallecuo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedetallefac() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedtpcuo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedtpfac() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeempresa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeestatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefacturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeusuarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializecuotatotales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializecutasPagadas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialized_facturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefacturaPagadas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefacturatotales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializevista_depositos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDetalles_Cuota() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDetalles_Factura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeEncabezado_Cuotas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeEncabezado_Factura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeInforme_Cuotas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeInforme_Facturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSP_CONSULTA_FCATURAS_CONCEP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
