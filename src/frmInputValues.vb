Public Class frmInputValues

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "procedures"
    Private Sub dtpStartDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpStartDate.ValueChanged
        ' After any value change the picker rejects dates before today; Load's assignment of Today
        ' triggers this first.
        dtpStartDate.MinDate = Today
    End Sub

    Private Sub dtpEndDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpEndDate.ValueChanged
        dtpEndDate.MinDate = Today
    End Sub
    Private Const csngStandardRate As Single = 84.5
    Private Const csngDeluxeRate As Single = 104.5
    Private Const csngSuiteRate As Single = 154.5
    Private Const csngAddBed As Single = 5
    Private msngNumberDays As Single
    Private msngBaseRate As Single
    Private msngSubtotal As Single
    Private msngAddGuest As Single
    Private msngRollawayBed As Single
    Private msngTotal As Single
    Private mlngOver As Long

    Private Sub radStandard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radStandard.CheckedChanged
        msngBaseRate = csngStandardRate
    End Sub

    Private Sub radDeluxe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDeluxe.CheckedChanged
        msngBaseRate = csngDeluxeRate
    End Sub

    Private Sub radSuite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSuite.CheckedChanged
        msngBaseRate = csngSuiteRate
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub btnCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCal.Click

        ' A checkout equal to arrival passes and gives zero nights; only an earlier checkout is
        ' rejected.
        If dtpEndDate.Value < dtpStartDate.Value Then
            MessageBox.Show("Try Again!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Nights are whole days between the two pickers, e.g. arrival on the 3rd and checkout on
        ' the 6th gives 3. Same-day dates give 0, so every charge comes to zero.
        mlngOver = DateDiff(DateInterval.Day, dtpStartDate.Value, dtpEndDate.Value)

        If chkaddbed.CheckState = CheckState.Checked Then
            ' Charged per night, e.g. 3 nights gives 5 * 3 = 15.
            msngRollawayBed = csngAddBed * mlngOver
        Else
            msngRollawayBed = 0
        End If
        ' msngBaseRate is set only by the room-type radio handlers; Load and Clear both select
        ' Standard so a rate exists.
        msngSubtotal = msngBaseRate * mlngOver
        If nudnumber.Value > 2 Then
            ' Guests beyond two cost 10 each per night, e.g. 4 guests for 3 nights gives 10 * 2 *
            ' 3 = 60.
            msngAddGuest = 10 * (nudnumber.Value - 2) * mlngOver
        Else
            msngAddGuest = 0
        End If
        ' Example: Standard, 3 nights, 4 guests, bed: 253.50 + 60 + 15 = 328.50.
        msngTotal = msngSubtotal + msngAddGuest + msngRollawayBed

        lblNumberDays.Text = mlngOver.ToString
        ' Format "c" uses the current culture's currency symbol and decimals.
        lblBaseRate.Text = msngBaseRate.ToString("c")
        lblSubtotal.Text = msngSubtotal.ToString("c")
        lblAddGuest.Text = msngAddGuest.ToString("c")
        lblRollawayBed.Text = msngRollawayBed.ToString("c")
        lblTotal.Text = msngTotal.ToString("c")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        lblNumberDays.Text = ""
        lblBaseRate.Text = ""
        lblSubtotal.Text = ""
        lblAddGuest.Text = ""
        lblRollawayBed.Text = ""
        lblTotal.Text = ""
        chkaddbed.CheckState = CheckState.Unchecked
        radStandard.Checked = True
        ' Two guests is the largest count with no guest surcharge.
        nudnumber.Value = 2
        dtpStartDate.Value = Today
        dtpEndDate.Value = Today
    End Sub

    Private Sub frmInputValues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        radStandard.Checked = True
        msngSubtotal = 0
        msngTotal = 0
        dtpStartDate.Value = Today
        dtpEndDate.Value = Today
    End Sub
    Private Declare Auto Function BitBlt Lib "gdi32.dll" ( _
                                ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) _
                                As Boolean

    ''' <summary>
    ''' Raster operation that makes destination pixels equal to source pixels.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    Private memImage As Bitmap

    ''' <summary>
    ''' Copies the form's client area into memImage with BitBlt. memImage is sized to the whole
    ''' window, so the part outside the client rectangle is not copied.
    ''' </summary>
    Private Sub BuildFormImage()

        ' Capture the Form's image to memImage.

        ' Get the form's Graphics object.
        Dim GraphicsForm As Graphics = Me.CreateGraphics()

        ' Create Graphics object for the memImage, freeing the image of an earlier print.
        If memImage IsNot Nothing Then memImage.Dispose()
        memImage = New Bitmap(Me.Size.Width, Me.Size.Height, GraphicsForm)
        Dim memImageGraphics As Graphics = Graphics.FromImage(memImage)

        ' Get device contexts for GraphicsForm and 
        ' memImageGraphics, and call the BitBlt API 
        ' to copy the image.
        Dim dcForm As IntPtr = GraphicsForm.GetHdc()
        ' Both device contexts stay held until ReleaseHdc, so neither Graphics object should be
        ' drawn with in between.
        Dim dcMemImage As IntPtr = memImageGraphics.GetHdc()
        BitBlt(dcMemImage, 0, 0, Me.ClientRectangle.Width, _
                     Me.ClientRectangle.Height, dcForm, 0, 0, _
                     SRCCOPY)

        ' Release device contexts and both Graphics objects
        GraphicsForm.ReleaseHdc(dcForm)
        memImageGraphics.ReleaseHdc(dcMemImage)
        GraphicsForm.Dispose()
        memImageGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the captured image scaled to the window size; memImage must already be built by
    ''' BuildFormImage.
    ''' </summary>
    Private Sub pdMain_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pdMain.PrintPage
        With e
            ' Get the Graphics object for the Document.Draw the Image 
            ' in memImage on the Graphics object.
            .Graphics.DrawImage(memImage, New RectangleF(.MarginBounds.Left, _
                   .MarginBounds.Top, Me.Width, Me.Height))

            ' Because each page of the printout is an image 
            ' stored in memImage, PrintPage event  
            ' is only raised once.
            .HasMorePages = False
        End With
    End Sub

    Private Sub MnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFilePrint.Click


        Dim objPrintDialog As New PrintPreviewDialog()

        ' The image is built after Document is set but before ShowDialog, because the preview
        ' raises PrintPage, which draws memImage; capturing here also happens while the form is
        ' still on screen, not yet covered by the dialog.
        Try   ' Set the Document property to the PrintDocument for 
            ' which the PrintPage Event has been handled. To display the  
            ' dialog, either this property or the PrintDocument  
            ' property must be set.
            objPrintDialog.Document = pdMain


            'Call method to create image for printing.
            BuildFormImage()

            ' Display the PrintPreviewDialog.
            If objPrintDialog.ShowDialog() = DialogResult.OK Then
                ' If the user clicks Print on the dialog, 
                ' print the document.
                pdMain.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            objPrintDialog.Dispose()
        End Try
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Close()
    End Sub
#End Region
End Class
