' Loads the Achat table on opening, shows its first record on each activation, and saves dataset
' changes when the navigator's save button is clicked.
Imports Lornefen.ChangeGDataSetTableAdapters

Public Class FModAV

    Private Sub AchatBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AchatBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the current row's pending edits so UpdateAll sends them.
        Me.AchatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub

    Private Sub FModAV_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Fires on every activation, resetting the position to the first record.
        AchatBindingSource.MoveFirst()
    End Sub

    Private Sub FModAV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AchatTableAdapter.Fill(Me.ChangeGDataSet.Achat)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
