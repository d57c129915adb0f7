''' <summary>
''' Copies the two text boxes into Form1's PName and LabelG labels, then closes.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form1.PName.Text = TextBox1.Text
        Form1.LabelG.Text = TextBox2.Text
        Me.Close()
    End Sub
End Class
