Public Class Form3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form4 reads the folder from TextBox1; the setup ends when Form4 is closed.
        AddHandler Form4.FormClosed, Sub() Me.Close()
        Form4.Show()
        Me.Hide()
    End Sub
End Class
