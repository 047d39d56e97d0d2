Partial Class frmInputValues
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents grpRoomType As System.Windows.Forms.GroupBox
    Friend WithEvents radStandard As System.Windows.Forms.RadioButton
    Friend WithEvents radDeluxe As System.Windows.Forms.RadioButton
    Friend WithEvents radSuite As System.Windows.Forms.RadioButton
    Friend WithEvents chkaddbed As System.Windows.Forms.CheckBox
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpInput As System.Windows.Forms.GroupBox
    Friend WithEvents grpCost As System.Windows.Forms.GroupBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblRollawayBed As System.Windows.Forms.Label
    Friend WithEvents lblAddGuest As System.Windows.Forms.Label
    Friend WithEvents lblSubtotal As System.Windows.Forms.Label
    Friend WithEvents lblBaseRate As System.Windows.Forms.Label
    Friend WithEvents btnCal As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblNumberDays As System.Windows.Forms.Label
    Friend WithEvents nudnumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents pdMain As System.Drawing.Printing.PrintDocument
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MnuFilePrint As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpInput = New System.Windows.Forms.GroupBox
        Me.nudnumber = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker
        Me.chkaddbed = New System.Windows.Forms.CheckBox
        Me.grpRoomType = New System.Windows.Forms.GroupBox
        Me.radSuite = New System.Windows.Forms.RadioButton
        Me.radDeluxe = New System.Windows.Forms.RadioButton
        Me.radStandard = New System.Windows.Forms.RadioButton
        Me.grpCost = New System.Windows.Forms.GroupBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblRollawayBed = New System.Windows.Forms.Label
        Me.lblAddGuest = New System.Windows.Forms.Label
        Me.lblSubtotal = New System.Windows.Forms.Label
        Me.lblBaseRate = New System.Windows.Forms.Label
        Me.lblNumberDays = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCal = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.pdMain = New System.Drawing.Printing.PrintDocument
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MnuFilePrint = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.grpInput.SuspendLayout()
        CType(Me.nudnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRoomType.SuspendLayout()
        Me.grpCost.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpInput
        '
        Me.grpInput.Controls.Add(Me.nudnumber)
        Me.grpInput.Controls.Add(Me.Label3)
        Me.grpInput.Controls.Add(Me.Label2)
        Me.grpInput.Controls.Add(Me.Label1)
        Me.grpInput.Controls.Add(Me.dtpEndDate)
        Me.grpInput.Controls.Add(Me.dtpStartDate)
        Me.grpInput.Controls.Add(Me.chkaddbed)
        Me.grpInput.Controls.Add(Me.grpRoomType)
        Me.grpInput.Location = New System.Drawing.Point(8, 24)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(384, 232)
        Me.grpInput.TabIndex = 0
        Me.grpInput.TabStop = False
        Me.grpInput.Text = "Input Values"
        '
        'nudnumber
        '
        Me.nudnumber.Location = New System.Drawing.Point(152, 88)
        Me.nudnumber.Name = "nudnumber"
        Me.nudnumber.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(24, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Number of Guests:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(24, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Checkout Date:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Arrival Date:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Location = New System.Drawing.Point(144, 56)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(192, 20)
        Me.dtpEndDate.TabIndex = 7
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Location = New System.Drawing.Point(144, 24)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(192, 20)
        Me.dtpStartDate.TabIndex = 6
        '
        'chkaddbed
        '
        Me.chkaddbed.Location = New System.Drawing.Point(184, 144)
        Me.chkaddbed.Name = "chkaddbed"
        Me.chkaddbed.Size = New System.Drawing.Size(152, 16)
        Me.chkaddbed.TabIndex = 1
        Me.chkaddbed.Text = "Additional Rollaway Bed"
        '
        'grpRoomType
        '
        Me.grpRoomType.Controls.Add(Me.radSuite)
        Me.grpRoomType.Controls.Add(Me.radDeluxe)
        Me.grpRoomType.Controls.Add(Me.radStandard)
        Me.grpRoomType.Location = New System.Drawing.Point(16, 128)
        Me.grpRoomType.Name = "grpRoomType"
        Me.grpRoomType.Size = New System.Drawing.Size(136, 96)
        Me.grpRoomType.TabIndex = 0
        Me.grpRoomType.TabStop = False
        Me.grpRoomType.Text = "Room Type"
        '
        'radSuite
        '
        Me.radSuite.Location = New System.Drawing.Point(8, 72)
        Me.radSuite.Name = "radSuite"
        Me.radSuite.Size = New System.Drawing.Size(80, 16)
        Me.radSuite.TabIndex = 2
        Me.radSuite.Text = "Suite"
        '
        'radDeluxe
        '
        Me.radDeluxe.Location = New System.Drawing.Point(8, 48)
        Me.radDeluxe.Name = "radDeluxe"
        Me.radDeluxe.Size = New System.Drawing.Size(80, 16)
        Me.radDeluxe.TabIndex = 1
        Me.radDeluxe.Text = "Deluxe"
        '
        'radStandard
        '
        Me.radStandard.Location = New System.Drawing.Point(8, 24)
        Me.radStandard.Name = "radStandard"
        Me.radStandard.Size = New System.Drawing.Size(80, 16)
        Me.radStandard.TabIndex = 0
        Me.radStandard.Text = "Standard"
        '
        'grpCost
        '
        Me.grpCost.Controls.Add(Me.lblTotal)
        Me.grpCost.Controls.Add(Me.lblRollawayBed)
        Me.grpCost.Controls.Add(Me.lblAddGuest)
        Me.grpCost.Controls.Add(Me.lblSubtotal)
        Me.grpCost.Controls.Add(Me.lblBaseRate)
        Me.grpCost.Controls.Add(Me.lblNumberDays)
        Me.grpCost.Controls.Add(Me.Label9)
        Me.grpCost.Controls.Add(Me.Label8)
        Me.grpCost.Controls.Add(Me.Label7)
        Me.grpCost.Controls.Add(Me.Label6)
        Me.grpCost.Controls.Add(Me.Label5)
        Me.grpCost.Controls.Add(Me.Label4)
        Me.grpCost.Location = New System.Drawing.Point(8, 256)
        Me.grpCost.Name = "grpCost"
        Me.grpCost.Size = New System.Drawing.Size(384, 240)
        Me.grpCost.TabIndex = 1
        Me.grpCost.TabStop = False
        Me.grpCost.Text = "Cost"
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal.Location = New System.Drawing.Point(176, 192)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(64, 24)
        Me.lblTotal.TabIndex = 11
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRollawayBed
        '
        Me.lblRollawayBed.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRollawayBed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRollawayBed.Location = New System.Drawing.Point(176, 160)
        Me.lblRollawayBed.Name = "lblRollawayBed"
        Me.lblRollawayBed.Size = New System.Drawing.Size(64, 24)
        Me.lblRollawayBed.TabIndex = 10
        Me.lblRollawayBed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAddGuest
        '
        Me.lblAddGuest.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblAddGuest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAddGuest.Location = New System.Drawing.Point(176, 128)
        Me.lblAddGuest.Name = "lblAddGuest"
        Me.lblAddGuest.Size = New System.Drawing.Size(64, 24)
        Me.lblAddGuest.TabIndex = 9
        Me.lblAddGuest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubtotal
        '
        Me.lblSubtotal.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSubtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSubtotal.Location = New System.Drawing.Point(176, 96)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New System.Drawing.Size(64, 24)
        Me.lblSubtotal.TabIndex = 8
        Me.lblSubtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBaseRate
        '
        Me.lblBaseRate.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblBaseRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBaseRate.Location = New System.Drawing.Point(176, 64)
        Me.lblBaseRate.Name = "lblBaseRate"
        Me.lblBaseRate.Size = New System.Drawing.Size(64, 24)
        Me.lblBaseRate.TabIndex = 7
        Me.lblBaseRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumberDays
        '
        Me.lblNumberDays.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNumberDays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNumberDays.Location = New System.Drawing.Point(176, 32)
        Me.lblNumberDays.Name = "lblNumberDays"
        Me.lblNumberDays.Size = New System.Drawing.Size(64, 24)
        Me.lblNumberDays.TabIndex = 6
        Me.lblNumberDays.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(16, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 24)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Total:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(16, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 24)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Rollaway Bed Surcharge:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(16, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 24)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Additional Guest Surcharge;"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(40, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 24)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Subtotal:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(40, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Base Rate:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(40, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Number of Days:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCal
        '
        Me.btnCal.Location = New System.Drawing.Point(424, 312)
        Me.btnCal.Name = "btnCal"
        Me.btnCal.Size = New System.Drawing.Size(104, 32)
        Me.btnCal.TabIndex = 2
        Me.btnCal.Text = "Calculate"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(424, 360)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(104, 32)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(424, 408)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(104, 32)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'pdMain
        '
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuFilePrint, Me.MenuItem3})
        Me.MenuItem1.Text = "File"
        '
        'MnuFilePrint
        '
        Me.MnuFilePrint.Index = 0
        Me.MnuFilePrint.Text = "&Print"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "E&xit"
        '
        'frmInputValues
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(624, 501)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCal)
        Me.Controls.Add(Me.grpCost)
        Me.Controls.Add(Me.grpInput)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmInputValues"
        Me.Text = "Cost"
        Me.grpInput.ResumeLayout(False)
        CType(Me.nudnumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRoomType.ResumeLayout(False)
        Me.grpCost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
