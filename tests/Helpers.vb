Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports WindowsApplication1.My

' My.Forms' default instances belong to the thread that made them: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test starts from fresh default forms and an empty key setting.</summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form6 = Nothing
        Forms.Form4 = Nothing
        Forms.Form3 = Nothing
        Forms.Form2 = Nothing
        Forms.Form1 = Nothing
        MySettings.Default.PchanNo = ""
    End Sub

    Protected Shared Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any(Function(f) f.Visible)
    End Function
End Class

Public Module Sheet
    ''' <summary>Runs the action and closes the message box that it opens; returns the box's text.</summary>
    Public Function DismissMessage(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box IsNot Nothing Then
                    text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                End If
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return text
    End Function

    ''' <summary>The sheet's top-left 60 mm square, drawn at 20 pixels a millimetre.</summary>
    Public Function Render(ByVal draw As Action(Of Graphics)) As Bitmap
        Dim bmp As New Bitmap(1200, 1200)
        bmp.SetResolution(508, 508)
        Using g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            draw(g)
        End Using
        Return bmp
    End Function

    ''' <summary>
    ''' Positions in mm of the vertical (or horizontal) lines whose share of drawn pixels along
    ''' their length, from 10 mm on, lies between minShare and maxShare: about a half for dotted
    ''' lines, nearly all for solid ones.
    ''' </summary>
    Public Function Lines(ByVal bmp As Bitmap, ByVal vertical As Boolean, ByVal minShare As Double, ByVal maxShare As Double) As List(Of Double)
        Dim pxPerMm = bmp.HorizontalResolution / 25.4
        Dim data = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim pixels(bmp.Width * bmp.Height - 1) As Integer
        Marshal.Copy(data.Scan0, pixels, 0, pixels.Length)
        bmp.UnlockBits(data)
        Dim across = If(vertical, bmp.Width, bmp.Height)
        Dim along = If(vertical, bmp.Height, bmp.Width)
        Dim start = CInt(10 * pxPerMm)
        Dim result As New List(Of Double)
        Dim run As New List(Of Integer)
        For a = 0 To across
            Dim share = 0.0
            If a < across Then
                Dim drawn = 0
                For b = start To along - 1
                    Dim p = If(vertical, pixels(b * bmp.Width + a), pixels(a * bmp.Width + b))
                    If (p And &HFFFFFF) <> &HFFFFFF AndAlso (p >> 24 And &HFF) <> 0 Then drawn += 1
                Next
                share = drawn / (along - start)
            End If
            If share >= minShare AndAlso share <= maxShare Then
                run.Add(a)
            ElseIf run.Count > 0 Then
                result.Add((run.Average() + 0.5) / pxPerMm)
                run.Clear()
            End If
        Next
        Return result
    End Function

    ''' <summary>Asserts that the lines fall every pitch mm: on average to 0.05 mm, each to 0.3 mm.</summary>
    Public Sub AssertPitch(ByVal pitch As Double, ByVal lines As List(Of Double))
        Assert.True(lines.Count >= 3, "too few lines: " & lines.Count)
        Assert.InRange((lines.Last() - lines.First()) / (lines.Count - 1), pitch - 0.05, pitch + 0.05)
        For i = 1 To lines.Count - 1
            Assert.InRange(lines(i) - lines(i - 1), pitch - 0.3, pitch + 0.3)
        Next
    End Sub

    ''' <summary>Asserts a 2.5 mm grid whose lines are solid every 25 mm, across and down.</summary>
    Public Sub AssertQuarterScaleGrid(ByVal draw As Action(Of Graphics))
        Using sheet = Render(draw)
            AssertPitch(2.5, Lines(sheet, True, 0.25, 1))
            AssertPitch(25, Lines(sheet, True, 0.8, 1))
            AssertPitch(25, Lines(sheet, False, 0.8, 1))
        End Using
    End Sub

    ''' <summary>Prints to a preview and asserts that the page's columns fall every pitch mm.</summary>
    Public Sub AssertPrintedPitch(ByVal pitch As Double, ByVal document As PrintDocument)
        Dim preview As New PreviewPrintController
        Dim dpi As Single
        document.PrintController = preview
        AddHandler document.PrintPage, Sub(sender, e) dpi = e.Graphics.DpiX
        document.Print()
        Dim page = CType(preview.GetPreviewPageInfo()(0).Image, Bitmap)
        page.SetResolution(dpi, dpi)
        AssertPitch(pitch, Lines(page, True, 0.2, 1))
    End Sub
End Module
