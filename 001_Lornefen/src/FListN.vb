''' <summary>
''' Loads the ListeNoire table into ChangeGDataSet when the form opens, and writes the user's edits
''' back to the database through TableAdapterManager when the navigator's save button is clicked.
''' </summary>
Public Class FListN

    Private Sub LsteNoireBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ListeNoireBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub

    Private Sub FListN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ListeNoireTableAdapter.Fill(Me.ChangeGDataSet.ListeNoire)
        Me.ListeNoireTableAdapter.Fill(Me.ChangeGDataSet.ListeNoire)

    End Sub

    ''' <summary>
    ''' Validate and EndEdit must run before UpdateAll, so that the focused control's value and the
    ''' current row's pending edit reach the dataset first; otherwise the last change made is not
    ''' saved.
    ''' </summary>
    Private Sub ListeNoireBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeNoireBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ListeNoireBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)

    End Sub
End Class
