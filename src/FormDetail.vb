Public Class FormDetail
    Private Sub Load_Num_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_Num.SelectedIndexChanged
        If Load_Num.SelectedIndex < 0 Then Exit Sub
        Dim K As Integer = Val(Load_Num.SelectedItem)
        DataGridView3.Rows.Clear()
        ' FormLoads.Loadd keeps the amps of clock hour H in slot H + 4.
        For H = 1 To 24
            DataGridView3.Rows.Add(H, FormLoads.Loadd(K, 1, H + 4), FormLoads.Loadd(K, 2, H + 4), FormLoads.Loadd(K, 3, H + 4), FormLoads.Loadd(K, 4, H + 4), FormLoads.Loadd(K, 5, H + 4), FormLoads.Loadd(K, 6, H + 4), FormLoads.Loadd(K, 7, H + 4), FormLoads.Loadd(K, 8, H + 4), FormLoads.Loadd(K, 9, H + 4), FormLoads.Loadd(K, 10, H + 4), FormLoads.Loadd(K, 11, H + 4), FormLoads.Loadd(K, 12, H + 4))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no load chosen, the next choice shows its detail even if it is the same number.
        Load_Num.SelectedIndex = -1
        Me.Hide()
        FormLoads.Show()
    End Sub
End Class
