''' <summary>
''' Form1 is driven through its buttons, and each test checks which forms then open or hide, their
''' titles, the pitch of the lines they draw or print, and whether printing is offered. FormsTest's
''' Dispose resets the default forms and the key setting, so every test starts by showing Form1
''' afresh. Drawings are checked by rendering a form's DrawPage, or a print preview page, into a
''' bitmap and measuring line positions in millimetres. A sheet is closed before the next one is
''' opened, which puts Form1 back on screen for the next button click.
''' </summary>
Public Class MainWindowTests
    Inherits FormsTest

    ''' <summary>
    ''' TextBox2 takes the stitches and TextBox1 the rows, and Button1 turns each count into a pitch
    ''' of 100 / count mm.
    ''' </summary>
    Private Sub OpenGaugeSheet(ByVal stitches As String, ByVal rows As String)
        Forms.Form1.Show()
        Forms.Form1.TextBox2.Text = stitches
        Forms.Form1.TextBox1.Text = rows
        Forms.Form1.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub GaugeOpensForm2WithSheetAtTheGaugesPitch()
        OpenGaugeSheet("22", "30")

        Assert.True(IsOpen(Of WindowsApplication1.Form2)())
        Assert.False(Forms.Form1.Visible)
        Assert.Equal("ゲージ：22目（S）/30段（R）", Forms.Form2.Text)
        Using sheet = Render(AddressOf Forms.Form2.DrawPage)
            ' 22 stitches give 100 / 22 ≈ 4.55 mm between columns, and 30 rows give 100 / 30 ≈
            ' 3.33 mm between rows. A share of 0.25–0.8 keeps the dotted lines and leaves out the
            ' solid ones.
            AssertPitch(4.55, Lines(sheet, True, 0.25, 0.8))
            AssertPitch(3.33, Lines(sheet, False, 0.25, 0.8))
        End Using
    End Sub

    <Fact>
    Public Sub GaugeWithoutACountAboveZeroOnlyGivesAMessage()
        Forms.Form1.Show()
        Forms.Form1.TextBox2.Text = "22"
        ' An empty box fails IsNumeric and "0" fails the above-zero check. Either way Button1
        ' returns before it hides Form1.
        For Each rows In {"", "0"}
            Forms.Form1.TextBox1.Text = rows
            ' A non-null result means a message box appeared and was closed.
            Assert.NotNull(DismissMessage(AddressOf Forms.Form1.Button1.PerformClick))
            Assert.False(IsOpen(Of WindowsApplication1.Form2)())
            Assert.True(Forms.Form1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ScaleButtonsOpenForm3AtTheirScale()
        Forms.Form1.Show()
        ' Each entry holds a button, the title Form3 should get, and whether its print item should
        ' be available.
        Dim scales = {(Forms.Form1.Button2, "1/2縮尺グラフ", True),
                      (Forms.Form1.Button3, "1/4縮尺グラフ", False),
                      (Forms.Form1.Button4, "1/5縮尺グラフ", False)}
        For Each scale In scales
            scale.Item1.PerformClick()
            Assert.False(Forms.Form1.Visible)
            Assert.Equal(scale.Item2, Forms.Form3.Text)
            ' Without a key only the 1/2 sheet can be printed.
            Assert.Equal(scale.Item3, Forms.Form3.印刷PToolStripMenuItem1.Available)
            If scale.Item2 = "1/4縮尺グラフ" Then AssertQuarterScaleGrid(AddressOf Forms.Form3.DrawPage)
            ' Closing Form3 brings Form1 back, so the next button's click takes effect.
            Forms.Form3.Close()
        Next
    End Sub

    <Fact>
    Public Sub ColourMenuRedrawsTheLinesInThatColour()
        OpenGaugeSheet("22", "30")
        ' ToolStripMenuItem3's colour is expected in the panel's lines, compared by exact ARGB
        ' value.
        Forms.Form2.ToolStripMenuItem3.PerformClick()
        AssertLinesIn(Color.FromArgb(120, 255, 211), Forms.Form2.Panel1)
        Forms.Form2.Close()
        Forms.Form1.Button2.PerformClick()
        Forms.Form3.ToolStripMenuItem3.PerformClick()
        AssertLinesIn(Color.FromArgb(120, 255, 211), Forms.Form3.Panel1)
    End Sub

    Friend Shared Sub AssertLinesIn(ByVal colour As Color, ByVal panel As Panel)
        Using shot As New Bitmap(panel.Width, panel.Height)
            panel.DrawToBitmap(shot, New Rectangle(0, 0, panel.Width, panel.Height))
            ' Only pixel row 100 is scanned, so a line must cross it in exactly this colour, and
            ' blended pixels don't count.
            Dim found = Enumerable.Range(0, shot.Width).Any(Function(x) shot.GetPixel(x, 100).ToArgb() = colour.ToArgb())
            Assert.True(found, panel.Parent.Name & " has no line in " & colour.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub NewSheetAndClosingASheetBringForm1Back()
        ' Leaving through the New menu item and closing the window must each bring Form1 back.
        For Each viaMenu In {True, False}
            OpenGaugeSheet("22", "30")
            If viaMenu Then Forms.Form2.新規作成NToolStripMenuItem.PerformClick() Else Forms.Form2.Close()
            Assert.True(Forms.Form1.Visible)
            Assert.False(IsOpen(Of WindowsApplication1.Form2)())

            Forms.Form1.Button2.PerformClick()
            If viaMenu Then Forms.Form3.新規作成NToolStripMenuItem.PerformClick() Else Forms.Form3.Close()
            Assert.True(Forms.Form1.Visible)
            Assert.False(IsOpen(Of WindowsApplication1.Form3)())
        Next
    End Sub

    <Fact>
    Public Sub PrintingDrawsTheSheetOnThePage()
        ' 20 stitches and 20 rows give 100 / 20 = 5 mm, the same as Button2's scale, so one pitch
        ' checks both printouts.
        OpenGaugeSheet("20", "20")
        AssertPrintedPitch(5, Forms.Form2.PrintDocument1)
        Forms.Form2.Close()
        Forms.Form1.Button2.PerformClick()
        AssertPrintedPitch(5, Forms.Form3.PrintDocument1)
    End Sub

    <Fact>
    Public Sub WrongKeyKeepsPrintingHiddenAndClosingHandsTheBoxToForm1()
        Forms.Form1.Show()
        Forms.Form1.Button6.PerformClick()
        ' A key that is empty or does not match still gives a message box, and printing stays
        ' hidden on both sheets.
        For Each key In {"", "wrong"}
            Forms.Form6.PchanNo.Text = key
            Assert.NotNull(DismissMessage(AddressOf Forms.Form6.Button1.PerformClick))
            Assert.False(Forms.Form2.印刷PToolStripMenuItem1.Available)
            Assert.False(Forms.Form3.印刷PToolStripMenuItem1.Available)
        Next
        Forms.Form6.Close()
        ' After Form6 closes, the last key typed is shown in Form1's LabelKey.
        Assert.Equal("wrong", Forms.Form1.LabelKey.Text)
    End Sub
End Class
