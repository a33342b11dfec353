Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection

''' <summary>The printed page, the help button and the window's own buttons.</summary>
Public Class PrintAndWindowTests

    <Fact>
    Public Sub ThePrintedPageHoldsTheChartAndTheValues()
        Using form = StartForm()
            TypeSetup(form, "2,5", "1,8")
            form.txbKommentar.Text = "Rennstrecke"
            Dim chart = CType(form.pbDiagramm.Image, Bitmap)
            Dim blank = PrintedPage(New clsPrint With {.graphic = chart})
            Dim page = PrintedPage(New clsPrint With {.graphic = chart, .gang1 = form.txbGang1.Text,
                .gesuebersetzung1 = form.txbGesueb1.Text, .Vmax1 = form.txbVmax1.Text, .Primaer = form.txbPrimaer.Text,
                .Radumfang = form.txbRadumfang.Text, .Kommentar = form.txbKommentar.Text, .Filename = "setup.xml"})

            ' The chart is drawn at (145, 110): its red band and its first-gear line.
            Assert.Equal(chart.GetPixel(400, 20).ToArgb, page.GetPixel(145 + 400, 110 + 20).ToArgb)
            Assert.Equal(Color.Red.ToArgb, page.GetPixel(145 + 5, 110 + 395).ToArgb)
            ' Gear, overall ratio and top speed of gear 1, primary ratio, circumference, comment, file name.
            For Each area In {New Rectangle(120, 625, 80, 14), New Rectangle(280, 625, 80, 14), New Rectangle(545, 625, 60, 14),
                              New Rectangle(230, 770, 60, 14), New Rectangle(450, 810, 60, 14), New Rectangle(70, 900, 100, 14),
                              New Rectangle(100, 1090, 80, 9)}
                Assert.True(Differs(page, blank, area), "nothing drawn in " & area.ToString)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TheHelpButtonOpensTheHelpFileBesideTheProgram()
        Dim viewer As String = Path.Combine(Path.GetTempPath(), "BikeDesigner.Tests.viewer")
        Dim opened As String = viewer & ".opened"
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & opened & """" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        File.Delete(opened)
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Using form = StartForm()
            ClickOn(form.btnHelp)
        End Using
        Dim waited As Integer = 0
        Do Until File.Exists(opened) OrElse waited > 100
            Threading.Thread.Sleep(100)
            waited += 1
        Loop
        ' In the test host the program's folder is the host's; the file itself lies beside BikeDesigner.exe.
        Dim helpFile As String = Path.GetFileName(File.ReadAllText(opened))
        Assert.Equal("BikeDesignerHelp.chm", helpFile)
        Assert.StartsWith("ITSF", File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(clsCalc).Assembly.Location), helpFile)))
    End Sub

    <Fact>
    Public Sub TheBandAndTheLogoTakeAPressToDragTheWindow()
        Using form = StartForm()
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)
            Raise(form.HoverButtonBand1, "OnMouseDown", press)
            Raise(form.pnlLogo, "OnMouseDown", press)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MinimizeSetsTheWindowMinimized()
        ' Not shown: with no window manager under Xvfb the shown window would report Normal.
        Using form As New Global.BikeDesigner.BikeDesigner
            ClickOn(form.btnMinimize)
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub TheCloseButtonEndsTheProgram()
        Dim form As New Global.BikeDesigner.BikeDesigner
        AddHandler form.Shown, Sub() ClickOn(form.btnClose)
        ' As in Main: Run returns once the main window is gone.
        Application.Run(form)
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>The page that clsPrint's PrintPage handler draws, on a white sheet of 850 x 1100.</summary>
    Private Shared Function PrintedPage(ByVal print As clsPrint) As Bitmap
        Dim sheet As New Bitmap(850, 1100)
        Dim g As Graphics = Graphics.FromImage(sheet)
        g.Clear(Color.White)
        Dim bounds As New Rectangle(0, 0, 850, 1100)
        GetType(clsPrint).GetMethod("printpage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(print, New Object() {Nothing, New PrintPageEventArgs(g, bounds, bounds, Nothing)})
        Return sheet
    End Function

    Private Shared Function Differs(ByVal one As Bitmap, ByVal other As Bitmap, ByVal area As Rectangle) As Boolean
        For x As Integer = area.Left To area.Right
            For y As Integer = area.Top To area.Bottom
                If one.GetPixel(x, y).ToArgb <> other.GetPixel(x, y).ToArgb Then Return True
            Next
        Next
        Return False
    End Function

End Class
