Public Class Form1

    ' ゲージでグラフ作成: Form2 reads the pitches in mm from Label4 (段) and Label5 (目).
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form2's loops step by the pitch, so each count must be a number above zero.
        If Not IsNumeric(TextBox2.Text) OrElse Not IsNumeric(TextBox1.Text) _
           OrElse CDbl(TextBox2.Text) <= 0 OrElse CDbl(TextBox1.Text) <= 0 Then
            MsgBox("目と段には0より大きい数を入力してください")
            Exit Sub
        End If
        Label4.Text = 100 / CDbl(TextBox1.Text)
        Label5.Text = 100 / CDbl(TextBox2.Text)
        Me.Visible = False
        Form2.Show()
    End Sub

    ' 縮尺グラフ: Form3 selects on the square size in mm held by Label6.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ShowScale(5)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ShowScale(2.5)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ShowScale(2)
    End Sub

    Private Sub ShowScale(ByVal square As Single)
        Label6.Text = square
        Me.Visible = False
        Form3.Show()
    End Sub

    ' Form4 has nothing that shows Form1 again, so Form1 stays open beside it.
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form4.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form6.Show()
    End Sub
End Class
