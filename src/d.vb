Public Class d

    Private Sub d_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows in full the saying selected in the open tab of the main window.
        Label1.Text = Form1.TabControl1.SelectedTab.Controls.OfType(Of ListBox)().First().SelectedItem
    End Sub
End Class
