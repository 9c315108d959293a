''' <summary>
''' Loads the estatus table into FacturascDataSet when the form opens, and on the navigator's save
''' click commits pending edits and writes all dataset changes back.
''' </summary>
Public Class status

    Private Sub EstatusBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.EstatusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FacturascDataSet)

    End Sub

    Private Sub EstatusBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs) Handles EstatusBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit must run before UpdateAll, or the row still being edited is not yet in the
        ' dataset and is not saved.
        Me.EstatusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FacturascDataSet)

    End Sub

    Private Sub status_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EstatusTableAdapter.Fill(Me.FacturascDataSet.estatus)

    End Sub

End Class
