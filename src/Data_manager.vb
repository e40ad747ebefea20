Public Class Data_manager

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Condition_dat.Show()
    End Sub
End Class
