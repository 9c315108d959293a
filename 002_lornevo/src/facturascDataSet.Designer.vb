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
    
    Private tableBancos As BancosDataTable
    Private tableconseptos As conseptosDataTable
    Private tableconseptosc As conseptoscDataTable
    Private tablecoordinacion As coordinacionDataTable
    Private tablecuota As cuotaDataTable
    Private tabledepositos As depositosDataTable
    Private tabledetallecuo As detallecuoDataTable
    Private tabledetallefac As detallefacDataTable
    Private tabledtpcuo As dtpcuoDataTable
    Private tabledtpfac As dtpfacDataTable
    Private tableempresa As empresaDataTable
    Private tableestatus As estatusDataTable
    Private tablefacturas As facturasDataTable
    Private tableusuarios As usuariosDataTable
    Private tablecuotatotales As cuotatotalesDataTable
    Private tablecutasPagadas As cutasPagadasDataTable
    Private tabled_facturas As d_facturasDataTable
    Private tablefacturaPagadas As facturaPagadasDataTable
    Private tablefacturatotales As facturatotalesDataTable
    Private tablevista_depositos As vista_depositosDataTable
    Private tableDetalles_Cuota As Detalles_CuotaDataTable
    Private tableDetalles_Factura As Detalles_FacturaDataTable
    Private tableEncabezado_Cuotas As Encabezado_CuotasDataTable
    Private tableEncabezado_Factura As Encabezado_FacturaDataTable
    Private tableInforme_Cuotas As Informe_CuotasDataTable
    Private tableInforme_Facturas As Informe_FacturasDataTable
    Private tableSP_CONSULTA_FCATURAS_CONCEP As SP_CONSULTA_FCATURAS_CONCEPDataTable

    Private relationFK__cuota__idcoordin__4316F928 As Global.System.Data.DataRelation
    Private relationFK__cuota__idempresa__440B1D61 As Global.System.Data.DataRelation
    Private relationFK__cuota__idstatus__44FF419A As Global.System.Data.DataRelation
    Private relationFK__detallecu__idcon__45F365D3 As Global.System.Data.DataRelation
    Private relationFK__detallecu__idcuo__46E78A0C As Global.System.Data.DataRelation
    Private relationFK__detallefa__idcon__47DBAE45 As Global.System.Data.DataRelation
    Private relationFK__detallefa__idfac__48CFD27E As Global.System.Data.DataRelation
    Private relationFK__dtpcuo__idcuota__49C3F6B7 As Global.System.Data.DataRelation
    Private relationFK__dtpfac__idfactur__4AB81AF0 As Global.System.Data.DataRelation
    Private relationFK__facturas__idcoor__4BAC3F29 As Global.System.Data.DataRelation
    Private relationFK__facturas__idempr__4CA06362 As Global.System.Data.DataRelation
    Private relationFK__facturas__idstat__4D94879B As Global.System.Data.DataRelation

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property estatus() As estatusDataTable
        Get
            Return Me.tableestatus
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BancosDataTable
        Inherits Global.System.Data.DataTable

        Private columnidbanco As Global.System.Data.DataColumn

        Private columnbanco As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Bancos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnidbanco = MyBase.Columns("idbanco")
            Me.columnbanco = MyBase.Columns("banco")
        End Sub

        Private Sub InitClass()
            Me.columnidbanco = New Global.System.Data.DataColumn("idbanco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanco)
            Me.columnbanco = New Global.System.Data.DataColumn("banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbanco)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidbanco}, true))
            Me.columnidbanco.AutoIncrement = true
            Me.columnidbanco.AutoIncrementSeed = -1
            Me.columnidbanco.AutoIncrementStep = -1
            Me.columnidbanco.AllowDBNull = false
            Me.columnidbanco.ReadOnly = true
            Me.columnidbanco.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class conseptosDataTable
        Inherits Global.System.Data.DataTable

        Private columnidconseptos As Global.System.Data.DataColumn

        Private columndescripcion As Global.System.Data.DataColumn

        Private columnprecio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "conseptos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idconseptosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidconseptos
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidconseptos = MyBase.Columns("idconseptos")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnprecio = MyBase.Columns("precio")
        End Sub

        Private Sub InitClass()
            Me.columnidconseptos = New Global.System.Data.DataColumn("idconseptos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidconseptos)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnprecio = New Global.System.Data.DataColumn("precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidconseptos}, true))
            Me.columnidconseptos.AutoIncrement = true
            Me.columnidconseptos.AutoIncrementSeed = -1
            Me.columnidconseptos.AutoIncrementStep = -1
            Me.columnidconseptos.AllowDBNull = false
            Me.columnidconseptos.ReadOnly = true
            Me.columnidconseptos.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class conseptoscDataTable
        Inherits Global.System.Data.DataTable

        Private columnidconseptos As Global.System.Data.DataColumn

        Private columndescripcion As Global.System.Data.DataColumn

        Private columnprecio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "conseptosc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idconseptosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidconseptos
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidconseptos = MyBase.Columns("idconseptos")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnprecio = MyBase.Columns("precio")
        End Sub

        Private Sub InitClass()
            Me.columnidconseptos = New Global.System.Data.DataColumn("idconseptos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidconseptos)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnprecio = New Global.System.Data.DataColumn("precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidconseptos}, true))
            Me.columnidconseptos.AutoIncrement = true
            Me.columnidconseptos.AutoIncrementSeed = -1
            Me.columnidconseptos.AutoIncrementStep = -1
            Me.columnidconseptos.AllowDBNull = false
            Me.columnidconseptos.ReadOnly = true
            Me.columnidconseptos.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class coordinacionDataTable
        Inherits Global.System.Data.DataTable

        Private columnidcoordinacion As Global.System.Data.DataColumn

        Private columnnombrec As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "coordinacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idcoordinacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcoordinacion
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidcoordinacion = MyBase.Columns("idcoordinacion")
            Me.columnnombrec = MyBase.Columns("nombrec")
        End Sub

        Private Sub InitClass()
            Me.columnidcoordinacion = New Global.System.Data.DataColumn("idcoordinacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcoordinacion)
            Me.columnnombrec = New Global.System.Data.DataColumn("nombrec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombrec)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcoordinacion}, true))
            Me.columnidcoordinacion.AutoIncrement = true
            Me.columnidcoordinacion.AutoIncrementSeed = -1
            Me.columnidcoordinacion.AutoIncrementStep = -1
            Me.columnidcoordinacion.AllowDBNull = false
            Me.columnidcoordinacion.ReadOnly = true
            Me.columnidcoordinacion.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class cuotaDataTable
        Inherits Global.System.Data.DataTable

        Private columnidcuota As Global.System.Data.DataColumn

        Private columnidempresa As Global.System.Data.DataColumn

        Private columnidcoordinacion As Global.System.Data.DataColumn

        Private columnfechac As Global.System.Data.DataColumn

        Private columntotalc As Global.System.Data.DataColumn

        Private columncantidadletrac As Global.System.Data.DataColumn

        Private columnidstatus As Global.System.Data.DataColumn

        Private columncuentacrocc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cuota"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idcuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcuota
            End Get
        End Property

        Public ReadOnly Property idempresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidempresa
            End Get
        End Property

        Public ReadOnly Property idcoordinacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcoordinacion
            End Get
        End Property

        Public ReadOnly Property idstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidstatus
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidcuota = MyBase.Columns("idcuota")
            Me.columnidempresa = MyBase.Columns("idempresa")
            Me.columnidcoordinacion = MyBase.Columns("idcoordinacion")
            Me.columnfechac = MyBase.Columns("fechac")
            Me.columntotalc = MyBase.Columns("totalc")
            Me.columncantidadletrac = MyBase.Columns("cantidadletrac")
            Me.columnidstatus = MyBase.Columns("idstatus")
            Me.columncuentacrocc = MyBase.Columns("cuentacrocc")
        End Sub

        Private Sub InitClass()
            Me.columnidcuota = New Global.System.Data.DataColumn("idcuota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcuota)
            Me.columnidempresa = New Global.System.Data.DataColumn("idempresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidempresa)
            Me.columnidcoordinacion = New Global.System.Data.DataColumn("idcoordinacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcoordinacion)
            Me.columnfechac = New Global.System.Data.DataColumn("fechac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechac)
            Me.columntotalc = New Global.System.Data.DataColumn("totalc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalc)
            Me.columncantidadletrac = New Global.System.Data.DataColumn("cantidadletrac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidadletrac)
            Me.columnidstatus = New Global.System.Data.DataColumn("idstatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidstatus)
            Me.columncuentacrocc = New Global.System.Data.DataColumn("cuentacrocc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuentacrocc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcuota}, true))
            Me.columnidcuota.AutoIncrement = true
            Me.columnidcuota.AutoIncrementSeed = -1
            Me.columnidcuota.AutoIncrementStep = -1
            Me.columnidcuota.AllowDBNull = false
            Me.columnidcuota.ReadOnly = true
            Me.columnidcuota.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class depositosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "depositos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class detallecuoDataTable
        Inherits Global.System.Data.DataTable

        Private columniddetallecuo As Global.System.Data.DataColumn

        Private columnidcuota As Global.System.Data.DataColumn

        Private columnidconseptos As Global.System.Data.DataColumn

        Private columnfecha As Global.System.Data.DataColumn

        Private columnprecio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "detallecuo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idcuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcuota
            End Get
        End Property

        Public ReadOnly Property idconseptosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidconseptos
            End Get
        End Property

        Friend Sub InitVars()
            Me.columniddetallecuo = MyBase.Columns("iddetallecuo")
            Me.columnidcuota = MyBase.Columns("idcuota")
            Me.columnidconseptos = MyBase.Columns("idconseptos")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnprecio = MyBase.Columns("precio")
        End Sub

        Private Sub InitClass()
            Me.columniddetallecuo = New Global.System.Data.DataColumn("iddetallecuo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddetallecuo)
            Me.columnidcuota = New Global.System.Data.DataColumn("idcuota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcuota)
            Me.columnidconseptos = New Global.System.Data.DataColumn("idconseptos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidconseptos)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnprecio = New Global.System.Data.DataColumn("precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columniddetallecuo}, true))
            Me.columniddetallecuo.AutoIncrement = true
            Me.columniddetallecuo.AutoIncrementSeed = -1
            Me.columniddetallecuo.AutoIncrementStep = -1
            Me.columniddetallecuo.AllowDBNull = false
            Me.columniddetallecuo.ReadOnly = true
            Me.columniddetallecuo.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class detallefacDataTable
        Inherits Global.System.Data.DataTable

        Private columniddetallefac As Global.System.Data.DataColumn

        Private columnidfacturas As Global.System.Data.DataColumn

        Private columnidconseptos As Global.System.Data.DataColumn

        Private columnfecha As Global.System.Data.DataColumn

        Private columnprecio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "detallefac"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idfacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfacturas
            End Get
        End Property

        Public ReadOnly Property idconseptosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidconseptos
            End Get
        End Property

        Friend Sub InitVars()
            Me.columniddetallefac = MyBase.Columns("iddetallefac")
            Me.columnidfacturas = MyBase.Columns("idfacturas")
            Me.columnidconseptos = MyBase.Columns("idconseptos")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnprecio = MyBase.Columns("precio")
        End Sub

        Private Sub InitClass()
            Me.columniddetallefac = New Global.System.Data.DataColumn("iddetallefac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddetallefac)
            Me.columnidfacturas = New Global.System.Data.DataColumn("idfacturas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfacturas)
            Me.columnidconseptos = New Global.System.Data.DataColumn("idconseptos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidconseptos)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnprecio = New Global.System.Data.DataColumn("precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columniddetallefac}, true))
            Me.columniddetallefac.AutoIncrement = true
            Me.columniddetallefac.AutoIncrementSeed = -1
            Me.columniddetallefac.AutoIncrementStep = -1
            Me.columniddetallefac.AllowDBNull = false
            Me.columniddetallefac.ReadOnly = true
            Me.columniddetallefac.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class dtpcuoDataTable
        Inherits Global.System.Data.DataTable

        Private columniddtpcuo As Global.System.Data.DataColumn

        Private columnidcuota As Global.System.Data.DataColumn

        Private columnbanco As Global.System.Data.DataColumn

        Private columnfechaPago As Global.System.Data.DataColumn

        Private columnprecio As Global.System.Data.DataColumn

        Private columnnCheque As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "dtpcuo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idcuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcuota
            End Get
        End Property

        Friend Sub InitVars()
            Me.columniddtpcuo = MyBase.Columns("iddtpcuo")
            Me.columnidcuota = MyBase.Columns("idcuota")
            Me.columnbanco = MyBase.Columns("banco")
            Me.columnfechaPago = MyBase.Columns("fechaPago")
            Me.columnprecio = MyBase.Columns("precio")
            Me.columnnCheque = MyBase.Columns("nCheque")
        End Sub

        Private Sub InitClass()
            Me.columniddtpcuo = New Global.System.Data.DataColumn("iddtpcuo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddtpcuo)
            Me.columnidcuota = New Global.System.Data.DataColumn("idcuota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcuota)
            Me.columnbanco = New Global.System.Data.DataColumn("banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbanco)
            Me.columnfechaPago = New Global.System.Data.DataColumn("fechaPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaPago)
            Me.columnprecio = New Global.System.Data.DataColumn("precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio)
            Me.columnnCheque = New Global.System.Data.DataColumn("nCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCheque)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columniddtpcuo}, true))
            Me.columniddtpcuo.AutoIncrement = true
            Me.columniddtpcuo.AutoIncrementSeed = -1
            Me.columniddtpcuo.AutoIncrementStep = -1
            Me.columniddtpcuo.AllowDBNull = false
            Me.columniddtpcuo.ReadOnly = true
            Me.columniddtpcuo.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class dtpfacDataTable
        Inherits Global.System.Data.DataTable

        Private columniddtpfac As Global.System.Data.DataColumn

        Private columnidfactura As Global.System.Data.DataColumn

        Private columnbanco As Global.System.Data.DataColumn

        Private columnfechaPago As Global.System.Data.DataColumn

        Private columnprecio As Global.System.Data.DataColumn

        Private columnnCheque As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "dtpfac"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idfacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfactura
            End Get
        End Property

        Friend Sub InitVars()
            Me.columniddtpfac = MyBase.Columns("iddtpfac")
            Me.columnidfactura = MyBase.Columns("idfactura")
            Me.columnbanco = MyBase.Columns("banco")
            Me.columnfechaPago = MyBase.Columns("fechaPago")
            Me.columnprecio = MyBase.Columns("precio")
            Me.columnnCheque = MyBase.Columns("nCheque")
        End Sub

        Private Sub InitClass()
            Me.columniddtpfac = New Global.System.Data.DataColumn("iddtpfac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddtpfac)
            Me.columnidfactura = New Global.System.Data.DataColumn("idfactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfactura)
            Me.columnbanco = New Global.System.Data.DataColumn("banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbanco)
            Me.columnfechaPago = New Global.System.Data.DataColumn("fechaPago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaPago)
            Me.columnprecio = New Global.System.Data.DataColumn("precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio)
            Me.columnnCheque = New Global.System.Data.DataColumn("nCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCheque)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columniddtpfac}, true))
            Me.columniddtpfac.AutoIncrement = true
            Me.columniddtpfac.AutoIncrementSeed = -1
            Me.columniddtpfac.AutoIncrementStep = -1
            Me.columniddtpfac.AllowDBNull = false
            Me.columniddtpfac.ReadOnly = true
            Me.columniddtpfac.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class empresaDataTable
        Inherits Global.System.Data.DataTable

        Private columnidempresa As Global.System.Data.DataColumn

        Private columnnombreem As Global.System.Data.DataColumn

        Private columnrazonsem As Global.System.Data.DataColumn

        Private columnestadoem As Global.System.Data.DataColumn

        Private columndireccionem As Global.System.Data.DataColumn

        Private columntelefonoem As Global.System.Data.DataColumn

        Private columncorreoeleem As Global.System.Data.DataColumn

        Private columnrfc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "empresa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idempresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidempresa
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidempresa = MyBase.Columns("idempresa")
            Me.columnnombreem = MyBase.Columns("nombreem")
            Me.columnrazonsem = MyBase.Columns("razonsem")
            Me.columnestadoem = MyBase.Columns("estadoem")
            Me.columndireccionem = MyBase.Columns("direccionem")
            Me.columntelefonoem = MyBase.Columns("telefonoem")
            Me.columncorreoeleem = MyBase.Columns("correoeleem")
            Me.columnrfc = MyBase.Columns("rfc")
        End Sub

        Private Sub InitClass()
            Me.columnidempresa = New Global.System.Data.DataColumn("idempresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidempresa)
            Me.columnnombreem = New Global.System.Data.DataColumn("nombreem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombreem)
            Me.columnrazonsem = New Global.System.Data.DataColumn("razonsem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazonsem)
            Me.columnestadoem = New Global.System.Data.DataColumn("estadoem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestadoem)
            Me.columndireccionem = New Global.System.Data.DataColumn("direccionem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccionem)
            Me.columntelefonoem = New Global.System.Data.DataColumn("telefonoem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefonoem)
            Me.columncorreoeleem = New Global.System.Data.DataColumn("correoeleem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncorreoeleem)
            Me.columnrfc = New Global.System.Data.DataColumn("rfc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrfc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidempresa}, true))
            Me.columnidempresa.AutoIncrement = true
            Me.columnidempresa.AutoIncrementSeed = -1
            Me.columnidempresa.AutoIncrementStep = -1
            Me.columnidempresa.AllowDBNull = false
            Me.columnidempresa.ReadOnly = true
            Me.columnidempresa.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class estatusDataTable
        Inherits Global.System.Data.DataTable

        Private columnidstatus As Global.System.Data.DataColumn

        Private columnnomstatus As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "estatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidstatus
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidstatus = MyBase.Columns("idstatus")
            Me.columnnomstatus = MyBase.Columns("nomstatus")
        End Sub

        Private Sub InitClass()
            Me.columnidstatus = New Global.System.Data.DataColumn("idstatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidstatus)
            Me.columnnomstatus = New Global.System.Data.DataColumn("nomstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomstatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidstatus}, true))
            Me.columnidstatus.AutoIncrement = true
            Me.columnidstatus.AutoIncrementSeed = -1
            Me.columnidstatus.AutoIncrementStep = -1
            Me.columnidstatus.AllowDBNull = false
            Me.columnidstatus.ReadOnly = true
            Me.columnidstatus.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class facturasDataTable
        Inherits Global.System.Data.DataTable

        Private columnidfacturas As Global.System.Data.DataColumn

        Private columnidempresa As Global.System.Data.DataColumn

        Private columnidcoordinacion As Global.System.Data.DataColumn

        Private columnfecha As Global.System.Data.DataColumn

        Private columntotal As Global.System.Data.DataColumn

        Private columncantidadletra As Global.System.Data.DataColumn

        Private columnidstatus As Global.System.Data.DataColumn

        Private columncuentacroc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "facturas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idfacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfacturas
            End Get
        End Property

        Public ReadOnly Property idempresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidempresa
            End Get
        End Property

        Public ReadOnly Property idcoordinacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcoordinacion
            End Get
        End Property

        Public ReadOnly Property idstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidstatus
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnidfacturas = MyBase.Columns("idfacturas")
            Me.columnidempresa = MyBase.Columns("idempresa")
            Me.columnidcoordinacion = MyBase.Columns("idcoordinacion")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columntotal = MyBase.Columns("total")
            Me.columncantidadletra = MyBase.Columns("cantidadletra")
            Me.columnidstatus = MyBase.Columns("idstatus")
            Me.columncuentacroc = MyBase.Columns("cuentacroc")
        End Sub

        Private Sub InitClass()
            Me.columnidfacturas = New Global.System.Data.DataColumn("idfacturas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfacturas)
            Me.columnidempresa = New Global.System.Data.DataColumn("idempresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidempresa)
            Me.columnidcoordinacion = New Global.System.Data.DataColumn("idcoordinacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcoordinacion)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columncantidadletra = New Global.System.Data.DataColumn("cantidadletra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidadletra)
            Me.columnidstatus = New Global.System.Data.DataColumn("idstatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidstatus)
            Me.columncuentacroc = New Global.System.Data.DataColumn("cuentacroc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuentacroc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidfacturas}, true))
            Me.columnidfacturas.AutoIncrement = true
            Me.columnidfacturas.AutoIncrementSeed = -1
            Me.columnidfacturas.AutoIncrementStep = -1
            Me.columnidfacturas.AllowDBNull = false
            Me.columnidfacturas.ReadOnly = true
            Me.columnidfacturas.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class usuariosDataTable
        Inherits Global.System.Data.DataTable

        Private columnidusuarios As Global.System.Data.DataColumn

        Private columnnombreCom As Global.System.Data.DataColumn

        Private columnnombreUsuario As Global.System.Data.DataColumn

        Private columncontrasena As Global.System.Data.DataColumn

        Private columncorreoelec As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "usuarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnidusuarios = MyBase.Columns("idusuarios")
            Me.columnnombreCom = MyBase.Columns("nombreCom")
            Me.columnnombreUsuario = MyBase.Columns("nombreUsuario")
            Me.columncontrasena = MyBase.Columns("contrasena")
            Me.columncorreoelec = MyBase.Columns("correoelec")
        End Sub

        Private Sub InitClass()
            Me.columnidusuarios = New Global.System.Data.DataColumn("idusuarios", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidusuarios)
            Me.columnnombreCom = New Global.System.Data.DataColumn("nombreCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombreCom)
            Me.columnnombreUsuario = New Global.System.Data.DataColumn("nombreUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombreUsuario)
            Me.columncontrasena = New Global.System.Data.DataColumn("contrasena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontrasena)
            Me.columncorreoelec = New Global.System.Data.DataColumn("correoelec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncorreoelec)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidusuarios}, true))
            Me.columnidusuarios.AutoIncrement = true
            Me.columnidusuarios.AutoIncrementSeed = -1
            Me.columnidusuarios.AutoIncrementStep = -1
            Me.columnidusuarios.AllowDBNull = false
            Me.columnidusuarios.ReadOnly = true
            Me.columnidusuarios.Unique = true
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class cuotatotalesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "cuotatotales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class cutasPagadasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "cutasPagadas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class d_facturasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "d_facturas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class facturaPagadasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "facturaPagadas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class facturatotalesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "facturatotales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class vista_depositosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vista_depositos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Detalles_CuotaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Detalles_Cuota"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Detalles_FacturaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Detalles_Factura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Encabezado_CuotasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Encabezado_Cuotas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Encabezado_FacturaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Encabezado_Factura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Informe_CuotasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Informe_Cuotas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Informe_FacturasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Informe_Facturas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SP_CONSULTA_FCATURAS_CONCEPDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "SP_CONSULTA_FCATURAS_CONCEP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub
    End Class

End Class
