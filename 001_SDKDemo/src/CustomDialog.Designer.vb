Option Strict Off
Option Explicit On
Partial Friend Class CustomDialog
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdCalibrate As System.Windows.Forms.Button
	Public WithEvents cmdRetrieve As System.Windows.Forms.Button
	Public WithEvents lblVersionVal As System.Windows.Forms.Label
	Public WithEvents lblIDValue As System.Windows.Forms.Label
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblID As System.Windows.Forms.Label
	Public WithEvents grpDevInfo As System.Windows.Forms.GroupBox
	Public WithEvents chkCalibrated As System.Windows.Forms.CheckBox
	Public WithEvents cmbScanners As System.Windows.Forms.ComboBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents optColor As System.Windows.Forms.RadioButton
	Public WithEvents optMonochrome As System.Windows.Forms.RadioButton
	Public WithEvents grpColor As System.Windows.Forms.GroupBox
	Public WithEvents lblScanner As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCalibrate = New System.Windows.Forms.Button
        Me.grpDevInfo = New System.Windows.Forms.GroupBox
        Me.cmdRetrieve = New System.Windows.Forms.Button
        Me.lblVersionVal = New System.Windows.Forms.Label
        Me.lblIDValue = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.chkCalibrated = New System.Windows.Forms.CheckBox
        Me.cmbScanners = New System.Windows.Forms.ComboBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.grpColor = New System.Windows.Forms.GroupBox
        Me.optColor = New System.Windows.Forms.RadioButton
        Me.optMonochrome = New System.Windows.Forms.RadioButton
        Me.lblScanner = New System.Windows.Forms.Label
        Me.grpDevInfo.SuspendLayout()
        Me.grpColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCalibrate
        '
        Me.cmdCalibrate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalibrate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalibrate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalibrate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalibrate.Location = New System.Drawing.Point(232, 72)
        Me.cmdCalibrate.Name = "cmdCalibrate"
        Me.cmdCalibrate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalibrate.Size = New System.Drawing.Size(81, 25)
        Me.cmdCalibrate.TabIndex = 18
        Me.cmdCalibrate.Text = "Ca&librate"
        '
        'grpDevInfo
        '
        Me.grpDevInfo.BackColor = System.Drawing.SystemColors.Control
        Me.grpDevInfo.Controls.Add(Me.cmdRetrieve)
        Me.grpDevInfo.Controls.Add(Me.lblVersionVal)
        Me.grpDevInfo.Controls.Add(Me.lblIDValue)
        Me.grpDevInfo.Controls.Add(Me.lblVersion)
        Me.grpDevInfo.Controls.Add(Me.lblID)
        Me.grpDevInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDevInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpDevInfo.Location = New System.Drawing.Point(8, 144)
        Me.grpDevInfo.Name = "grpDevInfo"
        Me.grpDevInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpDevInfo.Size = New System.Drawing.Size(304, 57)
        Me.grpDevInfo.TabIndex = 13
        Me.grpDevInfo.TabStop = False
        Me.grpDevInfo.Text = "Device information"
        '
        'cmdRetrieve
        '
        Me.cmdRetrieve.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRetrieve.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRetrieve.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRetrieve.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRetrieve.Location = New System.Drawing.Point(216, 16)
        Me.cmdRetrieve.Name = "cmdRetrieve"
        Me.cmdRetrieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRetrieve.Size = New System.Drawing.Size(81, 25)
        Me.cmdRetrieve.TabIndex = 6
        Me.cmdRetrieve.Text = "&Retrieve"
        '
        'lblVersionVal
        '
        Me.lblVersionVal.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersionVal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersionVal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionVal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersionVal.Location = New System.Drawing.Point(96, 35)
        Me.lblVersionVal.Name = "lblVersionVal"
        Me.lblVersionVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersionVal.Size = New System.Drawing.Size(161, 17)
        Me.lblVersionVal.TabIndex = 17
        '
        'lblIDValue
        '
        Me.lblIDValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblIDValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIDValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIDValue.Location = New System.Drawing.Point(64, 16)
        Me.lblIDValue.Name = "lblIDValue"
        Me.lblIDValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIDValue.Size = New System.Drawing.Size(193, 17)
        Me.lblIDValue.TabIndex = 16
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(8, 35)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(97, 17)
        Me.lblVersion.TabIndex = 15
        Me.lblVersion.Text = "Firmware version:"
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.SystemColors.Control
        Me.lblID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblID.Location = New System.Drawing.Point(8, 16)
        Me.lblID.Name = "lblID"
        Me.lblID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblID.Size = New System.Drawing.Size(65, 17)
        Me.lblID.TabIndex = 14
        Me.lblID.Text = "ID number:"
        '
        'chkCalibrated
        '
        Me.chkCalibrated.BackColor = System.Drawing.SystemColors.Control
        Me.chkCalibrated.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCalibrated.Enabled = False
        Me.chkCalibrated.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCalibrated.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCalibrated.Location = New System.Drawing.Point(8, 112)
        Me.chkCalibrated.Name = "chkCalibrated"
        Me.chkCalibrated.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCalibrated.Size = New System.Drawing.Size(73, 25)
        Me.chkCalibrated.TabIndex = 12
        Me.chkCalibrated.TabStop = False
        Me.chkCalibrated.Text = "Calibrated"
        '
        'cmbScanners
        '
        Me.cmbScanners.BackColor = System.Drawing.SystemColors.Window
        Me.cmbScanners.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbScanners.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScanners.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScanners.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbScanners.Location = New System.Drawing.Point(8, 24)
        Me.cmbScanners.Name = "cmbScanners"
        Me.cmbScanners.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbScanners.Size = New System.Drawing.Size(208, 22)
        Me.cmbScanners.TabIndex = 0
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(232, 40)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(81, 25)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(232, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(81, 25)
        Me.cmdOK.TabIndex = 7
        Me.cmdOK.Text = "OK"
        '
        'grpColor
        '
        Me.grpColor.BackColor = System.Drawing.SystemColors.Control
        Me.grpColor.Controls.Add(Me.optColor)
        Me.grpColor.Controls.Add(Me.optMonochrome)
        Me.grpColor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpColor.Location = New System.Drawing.Point(8, 56)
        Me.grpColor.Name = "grpColor"
        Me.grpColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpColor.Size = New System.Drawing.Size(208, 49)
        Me.grpColor.TabIndex = 10
        Me.grpColor.TabStop = False
        Me.grpColor.Text = "Scan cards in"
        '
        'optColor
        '
        Me.optColor.BackColor = System.Drawing.SystemColors.Control
        Me.optColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.optColor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optColor.Location = New System.Drawing.Point(8, 16)
        Me.optColor.Name = "optColor"
        Me.optColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optColor.Size = New System.Drawing.Size(56, 25)
        Me.optColor.TabIndex = 4
        Me.optColor.TabStop = True
        Me.optColor.Text = "C&olor"
        '
        'optMonochrome
        '
        Me.optMonochrome.BackColor = System.Drawing.SystemColors.Control
        Me.optMonochrome.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMonochrome.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMonochrome.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMonochrome.Location = New System.Drawing.Point(64, 16)
        Me.optMonochrome.Name = "optMonochrome"
        Me.optMonochrome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMonochrome.Size = New System.Drawing.Size(136, 25)
        Me.optMonochrome.TabIndex = 5
        Me.optMonochrome.TabStop = True
        Me.optMonochrome.Text = "&Monochrome (faster)"
        '
        'lblScanner
        '
        Me.lblScanner.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanner.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanner.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanner.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanner.Location = New System.Drawing.Point(8, 8)
        Me.lblScanner.Name = "lblScanner"
        Me.lblScanner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanner.Size = New System.Drawing.Size(49, 17)
        Me.lblScanner.TabIndex = 11
        Me.lblScanner.Text = "&Scanner:"
        '
        'CustomDialog
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(322, 216)
        Me.Controls.Add(Me.cmdCalibrate)
        Me.Controls.Add(Me.grpDevInfo)
        Me.Controls.Add(Me.chkCalibrated)
        Me.Controls.Add(Me.cmbScanners)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grpColor)
        Me.Controls.Add(Me.lblScanner)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustomDialog"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CardScan SDK Demo Custom Scanner Setup"
        Me.grpDevInfo.ResumeLayout(False)
        Me.grpColor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
