' Copies CBan's current text into Tan each time CBan's selected index changes.
Partial Public Class FArchi
    Inherits System.Windows.Forms.Form

    Private Sub CBan_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBan.SelectedIndexChanged
        Tan.Text = CBan.Text
    End Sub

End Class
