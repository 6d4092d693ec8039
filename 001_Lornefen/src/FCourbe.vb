''' <summary>
''' The curves of three years, month by month, from Courbes as FArchi.Button2 fills it: Chart1 the
''' purchases (Mois5, Mois9, Mois1), Chart2 the sales with the bank sales (Mois8, Mois12, Mois4).
''' FArchi names the series by their years and writes each year's totals in Label1, Label4, Label7.
''' </summary>
Public Class FCourbe

    Private Sub FCourbe_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.CourbesTableAdapter.Fill(Me.ChangeGDataSet.Courbes)
        Me.Chart1.DataBind()
        Me.Chart2.DataBind()
    End Sub

End Class
