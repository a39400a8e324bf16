' Draws an A4 sheet of graph paper with a 2.5 mm grid in a chosen colour, both on screen in Panel1
' and on the printer. Both paths use the one routine, DrawPage. DrawPage reads the colour fields
' and the grid step, and the colour menu handlers change those fields and then repaint Panel1.
' Printing goes through PrintDocument1: the print and preview menus hand it to a dialog, and its
' PrintPage handler reports the printer's margins from GetDeviceCaps before calling DrawPage. The
' printer name comes from a combo box that is filled on load.
Imports System
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Public Class Form4
    ''' <summary>
    ''' Red, green and blue parts of the grid colour, shared by every pen and the brush in DrawPage.
    ''' Each must stay within 0–255, or Color.FromArgb throws.
    ''' </summary>
    Private col1, col2, col3 As Integer
    Dim ty As Single 'ゲタ

    ''' <summary>
    ''' Margins and paper size of the printer, in whole millimetres once GetPrtMargin has converted
    ''' them from device pixels.
    ''' </summary>
    Private Structure PrintMargin
        Public Top As Integer
        Public Left As Integer
        Public Right As Integer
        Public Bottom As Integer
        Public PaperWidth As Integer
        Public PaperHeight As Integer
    End Structure 'PrintMargin

    ''' <summary>
    ''' Indexes passed to GetDeviceCaps. The SIZE pair gives the printable area in mm, the RES pair
    ''' gives the same area in pixels, and the PHYSICAL values give the whole sheet and its
    ''' unprintable offset in pixels.
    ''' </summary>
    Private Const HORZRES As Integer = 8
    Private Const VERTRES As Integer = 10
    Private Const HORZSIZE As Integer = 4
    Private Const VERTSIZE As Integer = 6
    Private Const PHYSICALOFFSETX As Integer = 112
    Private Const PHYSICALOFFSETY As Integer = 113
    Private Const PHYSICALWIDTH As Integer = 110
    Private Const PHYSICALHEIGHT As Integer = 111
    <DllImport("gdi32.dll", CharSet:=CharSet.Auto)> _
    Private Shared Function GetDeviceCaps(ByVal Phdc As IntPtr, ByVal cIndex As Integer) As Integer
    End Function 'GetDeviceCaps
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        col1 = 103
        col2 = 103
        col3 = 103
        Me.Text = "1/4縮尺グラフ"
        ty = 2.5
        ' Lists the installed printers and shows the one PrintDocument1 already targets, which on
        ' load is the default printer.
        For Each printer As String In Printing.PrinterSettings.InstalledPrinters
            ToolStripComboBox1.Items.Add(printer)
            If PrintDocument1.PrinterSettings.PrinterName = printer Then
                ToolStripComboBox1.Text = printer
            End If
        Next
    End Sub

    Public Sub DrawPage(ByVal g As Graphics)
        Dim i As Single
        ' Working in millimetres makes the coordinates match an A4 sheet on paper; on the panel,
        ' the drawn size depends on the screen resolution.
        g.PageUnit = GraphicsUnit.Millimeter

        Dim br As Brush
        ' 枠を描く
        Dim p As Pen = New Pen(Color.FromArgb(col1, col2, col3), 0.3)
        Dim p1 As Pen = New Pen(Color.FromArgb(col1, col2, col3), 0.2)

        Dim p10 As Pen = New Pen(Color.FromArgb(col1, col2, col3), 0.1)
        p10.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot

        ' The frame starts 3 mm down to leave room for the title text, so its bottom edge lies at
        ' 294 mm, 3 mm above the foot of the A4 sheet.
        g.DrawRectangle(p, 0, 3, 210, 291)

        ' Vertical lines every ty mm. With ty = 2.5, i Mod 25 is zero at 25, 50 … 200, so every
        ' tenth line gets the solid 0.2 mm pen and the rest are dotted. Steps of 2.5 are exact in
        ' binary, so the Mod test hits those values.
        For i = ty To 210 - ty Step ty
            If i Mod (ty * 10) = 0 Then
                g.DrawLine(p1, i, 3, i, 294)
            Else
                g.DrawLine(p10, i, 3, i, 294)
            End If
        Next
        ' Horizontal lines are measured from the frame top at 3 mm, hence the subtraction: at i =
        ' 28, (28 - 3) Mod 25 = 0, which gives a solid line.
        For i = 3 + ty To 294 Step ty
            If (i - 3) Mod (ty * 10) = 0 Then
                g.DrawLine(p1, 0, i, 210, i)
            Else
                g.DrawLine(p10, 0, i, 210, i)
            End If
        Next

        ' 描画に使用するBrushを作成
        br = New SolidBrush(Color.FromArgb(col1, col2, col3))
        ' 描画に使用するFontを作成
        Dim f As New Font("HGP創英角ﾎﾟｯﾌﾟ体", 10, System.Drawing.FontStyle.Italic)
        ' 文字列を描画

        g.DrawString("1/4縮尺★Written by Melrolia", f, br, 150, 0)
        ' The pens, brush and font are created on every call, so they are released here each time
        ' a paint or a print uses DrawPage.
        p.Dispose()
        p1.Dispose()
        p10.Dispose()
        br.Dispose()
        f.Dispose()
    End Sub


    Private Sub ToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Each colour menu sets the three components and then calls Refresh, so Panel1 repaints
        ' through DrawPage; the next print or preview also uses the new colour.
        col1 = 103
        col2 = 103
        col3 = 103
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

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Function GetPrtMargin(ByVal pe As PrintPageEventArgs) As PrintMargin
        Dim pMargin As PrintMargin
        Dim hdc As IntPtr
        hdc = pe.Graphics.GetHdc()

        ' 用紙サイズ
        Dim lHorzSize As Integer = GetDeviceCaps(hdc, HORZSIZE)
        ' 実際の用紙サイズ
        Dim lHorzRes As Integer = GetDeviceCaps(hdc, HORZRES)
        Dim lVertSize As Integer = GetDeviceCaps(hdc, VERTSIZE)
        Dim lVertRes As Integer = GetDeviceCaps(hdc, VERTRES)

        ' Pixels per millimetre on each axis. Example: HORZRES 2000 over HORZSIZE 200 gives 10, so
        ' a PHYSICALWIDTH of 2100 pixels becomes a 210 mm sheet.
        Dim lOnePixcelX As Single = lHorzRes / lHorzSize
        Dim lOnePixcelY As Single = lVertRes / lVertSize

        Dim lPhysicalWidth As Integer = GetDeviceCaps(hdc, PHYSICALWIDTH)
        Dim lPhysicalHeight As Integer = GetDeviceCaps(hdc, PHYSICALHEIGHT)

        pMargin.PaperWidth = lPhysicalWidth / lOnePixcelX
        pMargin.PaperHeight = lPhysicalHeight / lOnePixcelY

        ' 余白サイズ
        pMargin.Left = GetDeviceCaps(hdc, PHYSICALOFFSETX)
        pMargin.Top = GetDeviceCaps(hdc, PHYSICALOFFSETY)

        '余白(デバイスのピクセル単位からmmに変換)
        pMargin.Left = pMargin.Left / lOnePixcelX
        pMargin.Top = pMargin.Top / lOnePixcelY

        ' The right margin is what is left of the sheet after the left offset and the printable
        ' width: 210 - 5 - 200 = 5 mm in the example above.
        pMargin.Right = pMargin.PaperWidth - pMargin.Left - lHorzSize
        pMargin.Bottom = pMargin.PaperHeight - pMargin.Top - lVertSize

        ' The device context has to be released before this Graphics is drawn on again; otherwise
        ' the later DrawPage calls would fail.
        pe.Graphics.ReleaseHdc(hdc)
        Return pMargin
    End Function


    ''' <summary>
    ''' Runs once per page, and because HasMorePages stays False, a single sheet is produced.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim pMargin As PrintMargin
        pMargin = GetPrtMargin(e)

        Dim sMsg As String = PrintDocument1.PrinterSettings.PrinterName _
        & Microsoft.VisualBasic.vbCrLf _
        & String.Format("TopMargin= {0}  LeftMargin= {1}  RightMargin= {2}  BottomMargin= {3}  用紙サイズ= {4}×{5}", _
                pMargin.Top, pMargin.Left, pMargin.Right, pMargin.Bottom, _
                pMargin.PaperWidth, pMargin.PaperHeight)
        ' The message box appears for previews as well as real prints, because the preview dialog
        ' also raises PrintPage.
        System.Windows.Forms.MessageBox.Show(sMsg)

        DrawPage(e.Graphics)
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        DrawPage(e.Graphics)
    End Sub

    Private Sub 印刷プレビューVToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷プレビューVToolStripMenuItem1.Click
        ' PrintPreviewDialogのDocumentプロパティにPrintDocumentを指定
        PrintPreviewDialog1.Document = PrintDocument1

        PrintPreviewDialog1.Width = 480
        PrintPreviewDialog1.Height = 600

        'ダイアログ表示
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub 印刷PToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷PToolStripMenuItem1.Click
        'PrintDialogのDocumentにPrintDocumentを指定
        PrintDialog1.Document = PrintDocument1

        '印刷ダイアログを表示し、[OK]ボタンがクリックされた時
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            'PrintDocumentを印刷
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' This handler and Button2 both copy the combo text into the printer settings, which the print
    ''' dialog and the preview then use.
    ''' </summary>
    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click
        PrintDocument1.PrinterSettings.PrinterName = ToolStripComboBox1.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PrintDocument1.PrinterSettings.PrinterName = ToolStripComboBox1.Text
    End Sub

End Class
