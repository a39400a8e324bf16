''' <summary>
''' Checks a registration key typed into PchanNo and opens two web pages from link labels. Button1
''' compares the text with one fixed key and, on a match, shows the print menu items on Form2 and
''' Form3. Closing copies the text to Form1.LabelKey, and loading shortens the form when the key is
''' already there.
''' </summary>
Public Class Form6

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        '一旦クリックしたリンクの色を変える
        LinkLabel2.LinkVisited = True

        Call System.Diagnostics.Process.Start("http://knitsoft.example")

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        '一旦クリックしたリンクの色を変える
        LinkLabel1.LinkVisited = True

        'メール送信
        Call System.Diagnostics.Process.Start("http://knitsoft.example/mail/mail.html")

    End Sub


    Private Sub Form6_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Copies the text whatever it holds, empty or wrong, so Form1 shows it after this form
        ' closes.
        Form1.LabelKey.Text = PchanNo.Text

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Select Case PchanNo.Text
            ' Empty text gets the purchase prompt, not the wrong-key message.
            Case ""
                MsgBox("是非、ご購入をご検討ください")

            ' Only an exact, case-sensitive match unlocks printing, and no code here hides those
            ' items again.
            Case "m37-0a7-y16"
                MsgBox("ご援助、ありがとうごまします！")
                Form2.印刷PToolStripMenuItem1.Visible = True
                Form3.印刷PToolStripMenuItem1.Visible = True

            Case Else
                MsgBox("キーが違うようです")
        End Select

    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' A matching key gives a height of 268 instead of 403, trimming 135 pixels from the bottom
        ' at the same 323 width.
        If PchanNo.Text = "m37-0a7-y16" Then
            Me.Size = New System.Drawing.Size(323, 268)
        Else
            Me.Size = New System.Drawing.Size(323, 403)
        End If

    End Sub
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
