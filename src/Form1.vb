Public Class Form1

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Opens the range dialog for the chosen factor; Form2 locks these inputs while it is open.
        If CheckBox1.Checked = True Then
            Form2.Show()
        End If
    End Sub
End Class
