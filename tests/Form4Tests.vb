Imports System.Text.RegularExpressions

Public Class Form4Tests
    Inherits FormsTest

    ''' <summary>
    ''' Form1's Button5 shows Form4 without hiding Form1, so both forms are visible afterwards.
    ''' </summary>
    Private Sub OpenForm4()
        Forms.Form1.Show()
        Forms.Form1.Button5.PerformClick()
    End Sub

    <Fact>
    Public Sub OpensBesideForm1WithTheQuarterScaleGrid()
        OpenForm4()
        Assert.True(IsOpen(Of WindowsApplication1.Form4)())
        Assert.True(Forms.Form1.Visible)
        ' DrawPage is rendered into a 60 mm square at 20 pixels a millimetre, and then lines are
        ' expected every 2.5 mm, with the solid ones every 25 mm.
        AssertQuarterScaleGrid(AddressOf Forms.Form4.DrawPage)
    End Sub

    <Fact>
    Public Sub PrintingShowsThePrintersMarginsInMillimetresThenDrawsThePage()
        OpenForm4()
        ' Printing goes to a preview whose columns must fall every 2.5 mm, while DismissMessage
        ' closes the margins box it opens and returns its text.
        Dim message = DismissMessage(Sub() AssertPrintedPitch(2.5, Forms.Form4.PrintDocument1))
        ' The printer stand-in: 600 dpi, 5 mm (118 pixels) unprintable on every side of an A4 sheet.
        Dim margin = Function(name As String) CInt(Regex.Match(message, name & "= (-?\d+)").Groups(1).Value)
        ' Each margin is read as the integer after "Name= " in that text, so a missing name makes
        ' CInt fail on an empty match.
        Assert.Equal(5, margin("LeftMargin"))
        Assert.Equal(5, margin("TopMargin"))
        Assert.Equal(5, margin("RightMargin"))
        Assert.Equal(5, margin("BottomMargin"))
        Assert.Contains("用紙サイズ= 210×297", message)
    End Sub

    <Fact>
    Public Sub ListsThePrintersAndButton2ChoosesTheOneInTheBox()
        OpenForm4()
        Dim combo = Forms.Form4.ToolStripComboBox1
        Dim document = Forms.Form4.PrintDocument1
        Assert.Contains(document.PrinterSettings.PrinterName, combo.Items.Cast(Of String)())
        Assert.Equal(document.PrinterSettings.PrinterName, combo.Text)

        ' Any installed printer other than the current one will do, so at least two must be
        ' installed.
        Assert.True(combo.Items.Count >= 2, "the test wants the README's two printers")
        Dim other = combo.Items.Cast(Of String)().First(Function(name) name <> document.PrinterSettings.PrinterName)
        combo.Text = other
        ' Button2 copies the box's text into PrinterName.
        Forms.Form4.Button2.PerformClick()
        Assert.Equal(other, document.PrinterSettings.PrinterName)
    End Sub
End Class
