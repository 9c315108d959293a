Imports System.Reflection

''' <summary>The start: the main menu seccion, and the window that each of its items opens.</summary>
Public Class InicioTests
    <Fact>
    Public Sub TheApplicationStartsOnTheMainMenu()
        ' The application object is created but not run, so the real start is never entered.
        Dim aplicacion As New lornevo.My.MyApplication()
        Dim tipo = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' OnCreateMainForm is not public, so reflection calls it. MainForm is then read through
        ' the base type, since that property is not public either.
        aplicacion.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(aplicacion, Nothing)
        Dim principal = CType(tipo.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(aplicacion), Form)
        Assert.IsType(Of lornevo.seccion)(principal)
        principal.Show()
        Dim barra = CType(principal, lornevo.seccion).MenuStrip1
        ' Every item on the top bar must sit on the bar itself, not in its overflow, and lie
        ' wholly inside its client area. The item text names any failure.
        For Each elemento As ToolStripItem In barra.Items
            Assert.True(elemento.Placement = ToolStripItemPlacement.Main AndAlso barra.ClientRectangle.Contains(elemento.Bounds), elemento.Text)
        Next
        ' The form is not in a Using, so it is disposed explicitly.
        principal.Dispose()
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsWindow()
        ' The keys must match the menu texts exactly, spelling included, since lookups compare the
        ' text by plain equality.
        Dim ventanas As New Dictionary(Of String, Type) From {
            {"Facturas por Coordinación y Fechas", GetType(lornevo.InformeFacXCoor)},
            {"Facturas por Empresas y Fechas", GetType(lornevo.FacturasXEmpresa)},
            {"Relación de Facturas Pagadas", GetType(lornevo.RelacionFacturasP)},
            {"Cuotas por Coordinación y Fechas", GetType(lornevo.InformeCuoXcoor)},
            {"Cuotas por Empresas y Fechas", GetType(lornevo.CuotasXempresa)},
            {"Relacón de Cuotas Pagadas", GetType(lornevo.RelacionCuotasP)},
            {"Nueva Factura", GetType(lornevo.facturas)},
            {"Editar Facturas, Cancelar", GetType(lornevo.facturased)},
            {"Pagar Facturas", GetType(lornevo.Pagofac)},
            {"Nueva Cuota", GetType(lornevo.cuotas)},
            {"Editar Cuota, Cancelar", GetType(lornevo.cuotased)},
            {"Pagar Cuotas", GetType(lornevo.PagoCuota)},
            {"Alta Empresas", GetType(lornevo.AltaEmpresas)},
            {"Alta Coordinaciones", GetType(lornevo.coordinaciones)},
            {"Alta Conceptos de Facturas", GetType(lornevo.ConseptosFac)},
            {"Alta Conceptos de Cuotas", GetType(lornevo.ConceptosCuo)},
            {"Alta Bancos", GetType(lornevo.Bancos)}}
        Using menu As New lornevo.seccion()
            menu.Show()
            Dim elementos As New List(Of ToolStripMenuItem)
            ' A breadth-first walk collects every item on the bar and in every submenu.
            Dim pendientes As New Queue(Of ToolStripMenuItem)(menu.MenuStrip1.Items.OfType(Of ToolStripMenuItem)())
            While pendientes.Count > 0
                Dim elemento = pendientes.Dequeue()
                elementos.Add(elemento)
                For Each hijo In elemento.DropDownItems.OfType(Of ToolStripMenuItem)()
                    pendientes.Enqueue(hijo)
                Next
            End While
            For Each par In ventanas
                ' First throws if a text is missing from the menu.
                Dim elemento = elementos.First(Function(m) m.Text = par.Key)
                Mensajes(Sub() elemento.PerformClick())
                ' The check is on the window's exact type, and the key is the failure text.
                ' Closing each window keeps it from being found again later.
                Dim abierta = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType() Is par.Value)
                Assert.True(abierta IsNot Nothing, par.Key)
                abierta.Close()
            Next
        End Using
    End Sub
End Class
