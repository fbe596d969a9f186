''' <summary>
''' Launch form whose load preselects RadioButton1, which Form2 reads to choose slower button moves,
''' and whose button opens Form2.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = True
        Button1.Select()

    End Sub

End Class
