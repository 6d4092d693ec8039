''' <summary>
''' Resets the shared nb counter when it loads and, whenever it loses focus, hides itself and shows
''' FMenu in its place; its other handlers do nothing.
''' </summary>
Public Class FPtpt

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub FPtpt_MenuComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MenuComplete



    End Sub
    Private Sub FPtpt_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
     
    End Sub

    Private Sub FPtpt_BackColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.BackColorChanged

    End Sub

    Private Sub FPtpt_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Hiding rather than closing keeps this instance and its state for the next Show.
        Me.Hide()
        FMenu.Show()
    End Sub

    Private Sub FPtpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        nb = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


    End Sub
End Class
