' Draws a ruled grid page in millimetres, with line spacing ty chosen at load from Form1's Label6
' text. The single DrawPage routine draws it both on Panel1 and on printed pages. Every pen and
' brush in DrawPage takes the three shared colour fields, so the menu handlers only set them and
' call Panel1.Refresh. Load must run before any paint, since it sets ty and the starting colour.
' Closing the form shows Form1 again.
Imports System.Drawing.Drawing2D
Public Class Form3

    ' Form1表示に戻る
    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Visible = True
    End Sub

    ''' <summary>
    ''' Red, green and blue parts of the one colour used for every grid line and the caption. Load
    ''' or a menu handler sets each to a value from 0 to 255.
    ''' </summary>
    Dim col1 As Integer
    Dim col2 As Integer
    Dim col3 As Integer
    ''' <summary>
    ''' Grid spacing in millimetres. Lines falling on a multiple of ty*10 are drawn solid and the
    ''' rest are dotted.
    ''' </summary>
    Dim ty As Single
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        col1 = 103 '非表示色
        col2 = 103 '非表示色
        col3 = 103 '非表示色
        ' The label text is compared with numbers. For 2.5 and 2, printing is offered only when
        ' Form1.LabelKey holds text; for 5 it is always offered.
        Select Case Form1.Label6.Text
            Case 2.5
                Me.Text = "1/4縮尺グラフ"
                ty = 2.5
                If Not Form1.LabelKey.Text = "" Then
                    Me.印刷PToolStripMenuItem1.Visible = True
                End If
            Case 2
                Me.Text = "1/5縮尺グラフ"
                ty = 2
                If Not Form1.LabelKey.Text = "" Then
                    Me.印刷PToolStripMenuItem1.Visible = True
                End If
            Case 5
                Me.Text = "1/2縮尺グラフ"
                ty = 5
                Me.印刷PToolStripMenuItem1.Visible = True
        End Select
    End Sub

    Sub DrawPage(ByVal g As Graphics)
        ' All coordinates below are millimetres, so the same calls give the same size on screen
        ' and on paper.
        g.PageUnit = GraphicsUnit.Millimeter
        Dim myBrush As Brush
        Dim myPen As New Pen(Color.FromArgb(col1, col2, col3), 0.3)
        Dim subpen As New Pen(Color.FromArgb(col1, col2, col3), 0.2)
        Dim dashPen As New Pen(Color.FromArgb(col1, col2, col3), 0.1)
        dashPen.DashStyle = DashStyle.Dot

        ' The frame starts 3 mm down, which leaves the top strip for the caption drawn at y = 0.
        g.DrawRectangle(myPen, 0, 3, 210, 291)

        Dim i As Single

        '縦線
        For i = ty To 210 - ty Step ty
            ' With ty = 2.5, i = 25 gives 25 Mod 25 = 0 and a solid line, while i = 27.5 gives a
            ' dotted one.
            If i Mod (ty * 10) = 0 Then
                g.DrawLine(subpen, i, 3, i, 294)
            Else
                g.DrawLine(dashPen, i, 3, i, 294)
            End If
        Next

        '横線　
        For i = 3 + ty To 294 Step ty
            ' Subtracting the 3 mm offset lines the solid rows up with the frame top, the same way
            ' the columns line up with the left edge.
            If (i - 3) Mod (ty * 10) = 0 Then
                g.DrawLine(subpen, 0, i, 210, i)
            Else
                g.DrawLine(dashPen, 0, i, 210, i)
            End If
        Next

        myBrush = New SolidBrush(Color.FromArgb(col1, col2, col3))
        Dim myFont As New Font("HGP創英角ﾎﾟｯﾌﾟ体", 10, FontStyle.Italic)
        g.DrawString(Me.Text + "★Written by Hana", myFont, myBrush, 140, 0)
        ' The drawing objects are created on each call and disposed here, because DrawPage runs on
        ' every paint and every printed page.
        myPen.Dispose()
        subpen.Dispose()
        dashPen.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
    End Sub
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Call DrawPage(e.Graphics)
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Call DrawPage(e.Graphics)
    End Sub

 
    '罫線を消す
    Private Sub ToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        col1 = 103
        col2 = 103
        col3 = 103
        ' Refresh repaints Panel1 at once, so DrawPage picks up the new colour.
        Panel1.Refresh()
    End Sub
    '水色にする
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        col1 = 120
        col2 = 255
        col3 = 211
        Panel1.Refresh()
    End Sub
    'ピンクにする
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        col1 = 255
        col2 = 200
        col3 = 255
        Panel1.Refresh()
    End Sub

    Private Sub 新規作成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 印刷PToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷PToolStripMenuItem1.Click
        ' Print raises PrintPage, which draws through DrawPage with the printer's Graphics and the
        ' current colour.
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Application.Exit()
    End Sub


    Private Sub カスタマイズCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カスタマイズCToolStripMenuItem.Click

    End Sub

    Private Sub 新規作成NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripMenuItem.Click
        Form1.Visible = True
        Me.Close()
    End Sub

End Class
