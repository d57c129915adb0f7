''' <summary>
''' Keeps a life counter in the Life label, starting at 40 on load and reset. Button1 lowers it and
''' pressing the label raises it, each rereading the label text first. Left-dragging anywhere on the
''' form moves the window, and the settings menu opens Form2 modally.
''' </summary>
Public Class Form1

    Dim Life1 As Integer

    '　マウス座標
    Dim MouseX As Integer
    Dim MouseY As Integer

    '　ロード
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Life1 = 40

        ' テキスト字化
        Life.Text = Life1.ToString()
    End Sub

    'マウスボタンが押された時
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        '左クリックされていたら
        If e.Button = Windows.Forms.MouseButtons.Left Then

            'マウスの座標を記録
            MouseX = e.X

            MouseY = e.Y

        End If

    End Sub

    'マウスが動いているとき
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        '左クリックされていたら
        If e.Button = Windows.Forms.MouseButtons.Left Then

            '座標を移動
            Me.Left += e.X - MouseX

            ' e.X is relative to the form, so grabbing at 10 and moving to 15 shifts the form
            ' right by 5, keeping the grab point under the cursor.
            Me.Top += e.Y - MouseY

        End If

    End Sub

    ' ライフ減少
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Integer.Parse throws if the label text is not a whole number.
        Life1 = Integer.Parse(Life.Text)
        Life1 -= 1
        Life.Text = Life1.ToString()
    End Sub

    ' 設定ダイアログ
    Private Sub 設定ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 設定ToolStripMenuItem.Click
        Dim Form As New Form2
        Form.ShowDialog()
        ' ShowDialog returns only after Form2 closes, so disposing here comes after that.
        Form.Dispose()

    End Sub

    Private Sub 閉じるToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 閉じるToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub リセットToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles リセットToolStripMenuItem.Click
        Life1 = 40

        ' テキスト字化
        Life.Text = Life1.ToString()
    End Sub

    Private Sub Life_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Life.MouseDown
        Life1 = Integer.Parse(Life.Text)
        Life1 += 1
        Life.Text = Life1.ToString()
    End Sub
End Class
