Public Class Form2
    ''' <summary>
    ''' col1, col2 and col3 are the red, green and blue parts used by every pen and brush in
    ''' DrawPage. The colour menu items change them and repaint. The value 103 for all three gives
    ''' the default grey.
    ''' </summary>
    Dim col1, col2, col3 As Integer
    Dim g As Graphics
    Dim rowPitch As Single '段数＝R
    Dim stitchPitch As Single '目数＝S

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        col1 = 103
        col2 = 103
        col3 = 103
        ' rowPitch takes Label4's text through implicit conversion to Single, so a label that
        ' isn't numeric throws when the form loads.
        rowPitch = Form1.Label4.Text
        rowPitch = System.Math.Round(rowPitch, 2) '小数点第2位までで四捨五入',section [R] 段数
        stitchPitch = Form1.Label5.Text
        stitchPitch = System.Math.Round(stitchPitch, 2) '小数点第2位までで四捨五入',stitch [s] 目数
        Text = "ゲージ：" & Form1.TextBox2.Text & "目（S）" _
             & "/" & Form1.TextBox1.Text & "段（R）"
        ' The print item is made visible only when Form1.LabelKey holds text. Otherwise it keeps
        ' its designer setting.
        If Form1.LabelKey.Text <> "" Then
            印刷PToolStripMenuItem1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The panel's Paint handler and the printer's PrintPage handler both call DrawPage, so screen
    ''' and paper get the same layout. It draws a 210 by 291 mm frame starting 3 mm down, dotted
    ''' stitch and row lines, and solid lines every 100 mm.
    ''' </summary>
    Public Sub DrawPage(ByVal g As Graphics)
        Dim br1 As Brush
        ' With millimetres as the page unit, each coordinate below is a physical length, so the
        ' printed spacing matches the gauge pitches.
        g.PageUnit = GraphicsUnit.Millimeter
        Dim pen1 As New Pen(Color.FromArgb(col1, col2, col3), 0.1) '0.1mmの点線
        pen1.DashStyle = Drawing2D.DashStyle.Dot
        Dim pen2 As New Pen(Color.FromArgb(col1, col2, col3), 0.3) '0.3mmの実線
        Dim pen3 As New Pen(Color.FromArgb(col1, col2, col3), 0.2) '0.2mmの実線

        g.DrawRectangle(pen2, 0, 3, 210, 291)

        Dim j As Single
        ' stitchPitch is the column spacing in mm and must be above zero, or the loop never ends.
        ' For stitchPitch = 2.5, lines fall at 2.5, 5, … 210, 84 in all.
        For j = stitchPitch To 210 Step stitchPitch
            g.DrawLine(pen1, j, 3, j, 294)
        Next j

        ' Heavier lines fall at 0, 100 and 200 mm across the width.
        For j = 0 To 210 Step 100
            g.DrawLine(pen3, j, 3, j, 294)
        Next j

        Dim i As Single '段数
        ' Rows start at 3 mm, below the caption at the top; rowPitch is the row spacing in mm and
        ' must be above zero.
        For i = 3 To 294 Step rowPitch
            g.DrawLine(pen1, 0, i, 210, i)
        Next i

        ' Going down the page, they fall at 3, 103 and 203 mm, measured from the frame's top edge.
        For i = 3 To 294 Step 100
            g.DrawLine(pen3, 0, i, 210, i)
        Next i

        '罫線カスタマイズを反映'色変える
        br1 = New SolidBrush(Color.FromArgb(col1, col2, col3))
        Dim fnt As New Font("HGP創英角ﾎﾟｯﾌﾟ体", 10, FontStyle.Italic)
        ' The caption is drawn at 145 mm across and 0 mm down, in the 3 mm band above the frame.
        g.DrawString(Form1.TextBox2.Text & "目" & "/" & Form1.TextBox1.Text & "段" & " Written by Melrolia", fnt, br1, 145, 0)


        ' Pens, brush and font are created anew on each call, because DrawPage runs on every paint
        ' and every printed page.
        pen1.Dispose()
        pen2.Dispose()
        pen3.Dispose()
        br1.Dispose()
        fnt.Dispose()
    End Sub

    Public Sub draw()

    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        DrawPage(e.Graphics)
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        DrawPage(e.Graphics)
    End Sub

    Private Sub 印刷PToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷PToolStripMenuItem1.Click
        PrintDialog1.Document = Me.PrintDocument1
        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            ' Print raises PrintPage, which draws through DrawPage. The handler never sets
            ' HasMorePages, so a single page prints.
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        ' This ends the whole application instead of returning to Form1.
        Application.Exit()
    End Sub

    Private Sub 新規作成NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripMenuItem.Click
        Form1.Visible = True
        ' Close also raises FormClosed, which sets Form1 visible again.
        Me.Close()
    End Sub


    Private Sub カスタマイズCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カスタマイズCToolStripMenuItem.Click

    End Sub

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Visible = True
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        col1 = 103
        col2 = 103
        col3 = 103
        ' Refresh repaints Panel1 at once in the new colour. Later printing also uses these
        ' fields.
        Panel1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        col1 = 120
        col2 = 255
        col3 = 211
        Panel1.Refresh()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        col1 = 255
        col2 = 200
        col3 = 255
        Panel1.Refresh()
    End Sub
End Class
