Public Class MainWindow
    Private Sub arraymaker_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arraymaker_btn.Click
        ' ArrayMaker shows this window again when it closes.
        ArrayMaker.Show()
        Me.Hide()
    End Sub

    Private Sub ccg_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccg_btn.Click
        CCG.Show()
    End Sub
End Class
