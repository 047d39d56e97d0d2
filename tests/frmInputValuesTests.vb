' Drives the real window as the program opens it: shown (so Load runs), clicked with PerformClick.
Public Class frmInputValuesTests

    ''' <summary>
    ''' Showing the window, not only constructing it, makes its Load handler run; callers dispose
    ''' it, usually with Using.
    ''' </summary>
    Private Function ShowForm() As frmInputValues
        Dim frm As New frmInputValues()
        frm.Show()
        Return frm
    End Function

    ' Closes every other open window (a message box, the print preview) soon after a modal click
    ' starts, and keeps what it closed.
    Private Function CloseDialogsSoon(ByVal frm As Form, ByVal closed As List(Of Form)) As Timer
        ' A Windows Forms timer ticks through the message loop, and a modal dialog runs its own
        ' loop, so this ticks while PerformClick is still blocked inside the dialog; the caller
        ' disposes the timer to stop it.
        Dim tmr As New Timer With {.Interval = 500}
        AddHandler tmr.Tick, Sub()
                                 ' ToList copies OpenForms first, because closing a form while
                                 ' enumerating the live collection would change it mid-loop.
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     ' The tested window and hidden forms are skipped; each other
                                     ' form is recorded before Close, so the test can still
                                     ' inspect its title, type and disposal afterwards.
                                     If f IsNot frm AndAlso f.Visible Then closed.Add(f) : f.Close()
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>
    ''' The order matches the expected arrays: days, base rate, subtotal, extra guest charge, bed
    ''' charge, total.
    ''' </summary>
    Private Function Figures(ByVal frm As frmInputValues) As String()
        Return {frm.lblNumberDays.Text, frm.lblBaseRate.Text, frm.lblSubtotal.Text, _
                frm.lblAddGuest.Text, frm.lblRollawayBed.Text, frm.lblTotal.Text}
    End Function

    <Fact>
    Public Sub StartSelectsStandardAndToday()
        Using frm = ShowForm()
            Assert.Equal("Cost", frm.Text)
            Assert.True(frm.radStandard.Checked)
            Assert.Equal(Today, frm.dtpStartDate.Value)
            Assert.Equal(Today, frm.dtpEndDate.Value)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateFillsEveryFigure()
        Using frm = ShowForm()
            frm.dtpEndDate.Value = Today.AddDays(3)
            frm.nudnumber.Value = 4
            frm.chkaddbed.Checked = True
            frm.btnCal.PerformClick()
            ' Three nights at 84.50 give a subtotal of 253.50, and 253.50 + 60 + 15 gives the
            ' 328.50 total.
            Assert.Equal({"3", 84.5.ToString("c"), 253.5.ToString("c"), 60.ToString("c"), _
                          15.ToString("c"), 328.5.ToString("c")}, Figures(frm))
        End Using
    End Sub

    <Fact>
    Public Sub RoomTypesSetTheirRatesAndSurchargesNeedThreeGuestsOrTheBed()
        Using frm = ShowForm()
            frm.dtpEndDate.Value = Today.AddDays(1)
            frm.nudnumber.Value = 2
            frm.radDeluxe.Checked = True
            frm.btnCal.PerformClick()
            ' With one night and two guests and no bed, both surcharges must stay at zero.
            Assert.Equal(104.5.ToString("c"), frm.lblBaseRate.Text)
            Assert.Equal(0.ToString("c"), frm.lblAddGuest.Text)
            Assert.Equal(0.ToString("c"), frm.lblRollawayBed.Text)
            frm.radSuite.Checked = True
            frm.btnCal.PerformClick()
            ' With the same one night, two guests and no bed, the suite total equals its nightly
            ' rate.
            Assert.Equal(154.5.ToString("c"), frm.lblTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckoutBeforeArrivalShowsErrorAndNoFigure()
        Using frm = ShowForm()
            frm.dtpStartDate.Value = Today.AddDays(3)
            Dim closed As New List(Of Form)
            ' Without the timer the error box would block PerformClick and the test would never
            ' continue.
            Using tmr = CloseDialogsSoon(frm, closed)
                frm.btnCal.PerformClick()
            End Using
            ' Single also fails if no window, or more than one, was closed.
            Assert.Equal("Error!", closed.Single().Text)
            Assert.All(Figures(frm), Sub(s) Assert.Equal("", s))
        End Using
    End Sub

    <Fact>
    Public Sub ClearResetsTheWindow()
        Using frm = ShowForm()
            frm.dtpStartDate.Value = Today.AddDays(1)
            frm.dtpEndDate.Value = Today.AddDays(2)
            frm.nudnumber.Value = 5
            frm.chkaddbed.Checked = True
            frm.radSuite.Checked = True
            frm.btnCal.PerformClick()
            frm.btnClear.PerformClick()
            Assert.All(Figures(frm), Sub(s) Assert.Equal("", s))
            Assert.False(frm.chkaddbed.Checked)
            Assert.True(frm.radStandard.Checked)
            ' Two is the guest count that Clear restores.
            Assert.Equal(2D, frm.nudnumber.Value)
            Assert.Equal(Today, frm.dtpStartDate.Value)
            Assert.Equal(Today, frm.dtpEndDate.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ExitButtonAndFileExitCloseTheWindow()
        ' No Using here, because the button must close the window, and closing a modeless shown
        ' form disposes it.
        Dim frm = ShowForm()
        frm.btnExit.PerformClick()
        Assert.True(frm.IsDisposed)
        frm = ShowForm()
        frm.MenuItem3.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub DatePickersRefuseDaysBeforeToday()
        Using frm = ShowForm()
            ' Both pickers start on an allowed future day, so each failing assignment below is a
            ' real change to an earlier day.
            frm.dtpStartDate.Value = Today.AddDays(1)
            frm.dtpEndDate.Value = Today.AddDays(1)
            Assert.Throws(Of ArgumentOutOfRangeException)(Sub() frm.dtpStartDate.Value = Today.AddDays(-1))
            Assert.Throws(Of ArgumentOutOfRangeException)(Sub() frm.dtpEndDate.Value = Today.AddDays(-1))
        End Using
    End Sub

    <Fact>
    Public Sub PrintPreviewsTheCapturedWindow()
        Using frm = ShowForm()
            ' Lets the window paint before the print capture.
            Application.DoEvents()
            Dim closed As New List(Of Form)
            ' memImage is private, so reflection is the only way the test can reach the captured
            ' bitmap.
            Dim image = GetType(frmInputValues).GetField("memImage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Using tmr = CloseDialogsSoon(frm, closed)
                frm.MnuFilePrint.PerformClick()
                ' Reading Width on a disposed Bitmap throws ArgumentException, which is how the
                ' later assertion detects the freed capture.
                Dim first = CType(image.GetValue(frm), Bitmap)
                frm.MnuFilePrint.PerformClick()
                ' The second print frees the first capture.
                Assert.Throws(Of ArgumentException)(Function() first.Width)
            End Using
            ' One preview dialog per print, each disposed by its Close.
            Assert.Equal(2, closed.Count)
            Assert.All(closed, Sub(f) Assert.True(TypeOf f Is PrintPreviewDialog AndAlso f.IsDisposed))
            ' Render the page that pdMain prints, with a top margin of 5 inches and a left one of
            ' 0.1, and look for the window's pixels on it: none above the top margin.
            frm.pdMain.DefaultPageSettings.Margins = New Margins(10, 10, 500, 10)
            ' Renders pages to images in memory instead of sending them to a printer.
            Dim preview As New PreviewPrintController()
            frm.pdMain.PrintController = preview
            frm.pdMain.Print()
            Dim page = CType(preview.GetPreviewPageInfo().Single().Image, Bitmap)
            ' Samples every eighth pixel of row y and counts the ones that are not white.
            Dim inked = Function(y As Integer) Enumerable.Range(0, page.Width \ 8).Count( _
                Function(x) page.GetPixel(x * 8, y).ToArgb() <> Color.White.ToArgb())
            ' A quarter of the way down lies above the 5-inch top margin on any page shorter than
            ' 20 inches.
            Assert.Equal(0, inked(page.Height \ 4))
            ' The threshold width/80 means at least a tenth of the width/8 sampled pixels must be
            ' inked.
            Assert.True(inked(page.Height * 3 \ 4) > page.Width \ 80, "the page holds no image of the window")
        End Using
    End Sub
End Class
