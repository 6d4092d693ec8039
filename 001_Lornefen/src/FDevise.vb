' Shows the devise table in a grid, sorted by its "ordre" column, next to a panel of up to eight
' rate labels filled from a CoursJ query. Each activation first saves pending grid edits, then
' reloads the table and refreshes the rate panel, so the grid always shows the stored data. The
' save button commits edits the same way. Deactivating the form or clicking Button4 stops the
' timer, disposes the form and shows FMenu.
Partial Public Class FDevise
    Inherits System.Windows.Forms.Form

    Friend WithEvents ChangeGDataSet As Lornefen.ChangeGDataSet
    Friend WithEvents DeviseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeviseTableAdapter As Lornefen.ChangeGDataSetTableAdapters.deviseTableAdapter
    Friend WithEvents TableAdapterManager As Lornefen.ChangeGDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DeviseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub DeviseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviseBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the grid's current cell edit and the binding source's pending
        ' row into the dataset; without them UpdateAll would not write the row still being edited.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
    End Sub

    Private Sub FDevise_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        crd1 = 168
        crd2 = 10
        ' Saves before refilling: a typed TableAdapter clears its table before Fill by default, so
        ' any unsaved edits would otherwise be lost.
        Me.Validate()
        Me.DeviseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ChangeGDataSet)
        '_-------------------------------------------------rafraichement donnees
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        ' The sort is set again after the refill so rows keep showing in "ordre" order.
        DeviseBindingSource.Sort = "ordre"
        ' Builds the font from the current one with Bold as its whole style, so repeated
        ' activations give the same result.
        DeviseDataGridView.Font = New Font(DeviseDataGridView.Font, FontStyle.Bold)
        actu()
        '----------------------------------------------------------

    End Sub

    Private Sub FDevise_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Stops Timer1's Tick events before the form is disposed.
        Timer1.Enabled = False
        Me.Dispose()
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub FDevise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills once at load; each activation then saves and refills again.
        Me.DeviseTableAdapter.Fill(Me.ChangeGDataSet.devise)
        DeviseBindingSource.Sort = "ordre"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same exit path as deactivation.
        Timer1.Enabled = False
        Me.Dispose()
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub DeviseDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DeviseDataGridView.CellContentClick
    End Sub

    Private Sub DeviseDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DeviseDataGridView.CellEndEdit
    End Sub

    ''' <summary>
    ''' Actualise le cadre des cours : les huit premières devises de CoursJ (L), leur cours C1 (T)
    ''' et l'écart EUI (S).
    ''' </summary>
    Sub actu()
        ' The three arrays are index-aligned: query row i goes to L(i), T(i) and S(i).
        Dim L() As Label = {L1, L2, L3, L4, L5, L6, L7, L8}
        Dim T() As Label = {T1, T2, T3, T4, T5, T6, T7, T8}
        Dim S() As Label = {S1, S2, S3, S4, S5, S6, S7, S8}
        sql = "select * from CoursJ order by ordre"
        ' Clears the shared dataset first, because Fill adds rows to an existing table and
        ' repeated calls would otherwise pile them up.
        dts1.Clear()
        cmd1 = New OleDb.OleDbCommand(sql)
        dta1 = New OleDb.OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "CoursJ")
        dtt1 = dts1.Tables("CoursJ")
        nb1 = dtt1.Rows.Count
        ' The panel always has eight slots. With 5 rows, for example, slots 0 to 4 are filled and
        ' labels 5 to 7 keep their earlier text. Rows after the eighth are ignored.
        For i = 0 To 7
            If i < nb1 Then
                ' Concatenating with "" turns a DBNull field into an empty string instead of
                ' raising an error.
                L(i).Text = dtt1.Rows(i).Item("Devises") & ""
                T(i).Text = dtt1.Rows(i).Item("C1") & ""
                S(i).Text = dtt1.Rows(i).Item("EUI") & ""
            End If
        Next
    End Sub
End Class
