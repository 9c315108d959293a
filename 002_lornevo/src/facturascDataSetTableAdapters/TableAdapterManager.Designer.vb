Namespace facturascDataSetTableAdapters
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _conseptoscTableAdapter As conseptoscTableAdapter

        Private _conseptosTableAdapter As conseptosTableAdapter

        Private _coordinacionTableAdapter As coordinacionTableAdapter

        Private _cuotaTableAdapter As cuotaTableAdapter

        Private _depositosTableAdapter As depositosTableAdapter

        Private _detallecuoTableAdapter As detallecuoTableAdapter

        Private _detallefacTableAdapter As detallefacTableAdapter

        Private _empresaTableAdapter As empresaTableAdapter

        Private _estatusTableAdapter As estatusTableAdapter

        Private _facturasTableAdapter As facturasTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property conseptoscTableAdapter() As conseptoscTableAdapter
            Get
                Return Me._conseptoscTableAdapter
            End Get
            Set
                Me._conseptoscTableAdapter = value
            End Set
        End Property

        Public Property conseptosTableAdapter() As conseptosTableAdapter
            Get
                Return Me._conseptosTableAdapter
            End Get
            Set
                Me._conseptosTableAdapter = value
            End Set
        End Property

        Public Property coordinacionTableAdapter() As coordinacionTableAdapter
            Get
                Return Me._coordinacionTableAdapter
            End Get
            Set
                Me._coordinacionTableAdapter = value
            End Set
        End Property

        Public Property cuotaTableAdapter() As cuotaTableAdapter
            Get
                Return Me._cuotaTableAdapter
            End Get
            Set
                Me._cuotaTableAdapter = value
            End Set
        End Property

        '''<summary>
        '''The depositos table is not part of the facturasc database, so UpdateAll saves nothing through this adapter.
        '''</summary>
        Public Property depositosTableAdapter() As depositosTableAdapter
            Get
                Return Me._depositosTableAdapter
            End Get
            Set
                Me._depositosTableAdapter = value
            End Set
        End Property

        Public Property detallecuoTableAdapter() As detallecuoTableAdapter
            Get
                Return Me._detallecuoTableAdapter
            End Get
            Set
                Me._detallecuoTableAdapter = value
            End Set
        End Property

        Public Property detallefacTableAdapter() As detallefacTableAdapter
            Get
                Return Me._detallefacTableAdapter
            End Get
            Set
                Me._detallefacTableAdapter = value
            End Set
        End Property

        Public Property empresaTableAdapter() As empresaTableAdapter
            Get
                Return Me._empresaTableAdapter
            End Get
            Set
                Me._empresaTableAdapter = value
            End Set
        End Property

        Public Property estatusTableAdapter() As estatusTableAdapter
            Get
                Return Me._estatusTableAdapter
            End Get
            Set
                Me._estatusTableAdapter = value
            End Set
        End Property

        Public Property facturasTableAdapter() As facturasTableAdapter
            Get
                Return Me._facturasTableAdapter
            End Get
            Set
                Me._facturasTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''The adapters that were given, each with its table, parents before the tables that refer to them.
        '''</summary>
        Private Function Adapters() As Global.System.Collections.Generic.List(Of Global.System.Tuple(Of String, Global.System.Func(Of Global.System.Data.DataRow(), Integer)))
            Dim list As New Global.System.Collections.Generic.List(Of Global.System.Tuple(Of String, Global.System.Func(Of Global.System.Data.DataRow(), Integer)))
            If (Not (Me._estatusTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("estatus", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._estatusTableAdapter.Update)))
            If (Not (Me._empresaTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("empresa", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._empresaTableAdapter.Update)))
            If (Not (Me._coordinacionTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("coordinacion", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._coordinacionTableAdapter.Update)))
            If (Not (Me._conseptosTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("conseptos", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._conseptosTableAdapter.Update)))
            If (Not (Me._conseptoscTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("conseptosc", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._conseptoscTableAdapter.Update)))
            If (Not (Me._facturasTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("facturas", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._facturasTableAdapter.Update)))
            If (Not (Me._cuotaTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("cuota", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._cuotaTableAdapter.Update)))
            If (Not (Me._detallefacTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("detallefac", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._detallefacTableAdapter.Update)))
            If (Not (Me._detallecuoTableAdapter) Is Nothing) Then list.Add(Global.System.Tuple.Create("detallecuo", New Global.System.Func(Of Global.System.Data.DataRow(), Integer)(AddressOf Me._detallecuoTableAdapter.Update)))
            Return list
        End Function

        '''<summary>
        '''Update all changes to the dataset: added and modified rows in UpdateOrder, parents first, then deleted rows, children first.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As facturascDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim states() As Global.System.Data.DataViewRowState = {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                Global.System.Array.Reverse(states)
            End If
            Dim adapters = Me.Adapters()
            Dim result As Integer = 0
            Try
                For Each state In states
                    For Each adapter In adapters
                        result = (result + adapter.Item2(dataSet.Tables(adapter.Item1).Select(Nothing, Nothing, state)))
                    Next
                Next
                adapters.Reverse()
                For Each adapter In adapters
                    result = (result + adapter.Item2(dataSet.Tables(adapter.Item1).Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)))
                Next
            Catch
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear()
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            End Try
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
