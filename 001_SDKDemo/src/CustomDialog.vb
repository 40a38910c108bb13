' Runs a scanner settings dialog. On load it fills a combo box with a fixed list of models, each
' tagged with capability bit flags, and selects the one whose text matches the stored "Model"
' parameter. InitSettings uses those flags to enable the color and device-info controls.
' ApplySettings writes the model and color mode back through SetScannerParam, and the OK,
' Calibrate and Retrieve buttons all call it first. bInitDone keeps the combo's change handler
' quiet while Load picks the initial item.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class CustomDialog
	Inherits System.Windows.Forms.Form
	
	'Scanner capabilities
	Const SCANNER_CAP_COLOR As Short = &H1s ' Can scan in color
	Const SCANNER_CAP_INFO As Short = &H8s ' Can get device info
	
	''' <summary>
	''' False during Load, so that setting SelectedIndex there does not run InitSettings before Load
	''' calls it once itself.
	''' </summary>
	Dim bInitDone As Boolean

	Public Sub New()
		MyBase.New()
		' Only the first instance takes the shared slot: either one built by the DefInstance
		' getter, or one whose type declares the entry point. Any reflection exception leaves the
		' slot empty.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As CustomDialog
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As CustomDialog
		Get
			' Rebuilds the form when it has been disposed, for example after Close, so callers
			' never get a dead instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New CustomDialog()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 

	'Initialize the scanner list box
	Private Sub LoadScannerCaps()
		
		cmbScanners.Items.Insert(0, "CardScan 800c")
		' Item data holds the capability bits. Here 1 Or 8 = 9, index 2 gets 0 (no options), and
		' index 5 gets 8 (info only, no color).
		VB6.SetItemData(cmbScanners, 0, SCANNER_CAP_COLOR Or SCANNER_CAP_INFO)
		cmbScanners.Items.Insert(1, "CardScan 700c")
		VB6.SetItemData(cmbScanners, 1, SCANNER_CAP_COLOR Or SCANNER_CAP_INFO)
		cmbScanners.Items.Insert(2, "CardScan 60")
		VB6.SetItemData(cmbScanners, 2, 0)
		cmbScanners.Items.Insert(3, "CardScan 600cx")
		VB6.SetItemData(cmbScanners, 3, SCANNER_CAP_COLOR Or SCANNER_CAP_INFO)
		cmbScanners.Items.Insert(4, "CardScan 600c")
		VB6.SetItemData(cmbScanners, 4, SCANNER_CAP_COLOR Or SCANNER_CAP_INFO)
		cmbScanners.Items.Insert(5, "CardScan 500")
		VB6.SetItemData(cmbScanners, 5, SCANNER_CAP_INFO)

	End Sub
	
	'Update calibration flag for current scanner
	Private Sub UpdateCalibrationFlag()
	Dim CalFlag As String
		CalFlag = GetScannerParam("Calibrated")
		' "1" means checked and "0" means unchecked. Any other value, including an empty string,
		' shows the indeterminate state.
		If CalFlag = "1" Then
			chkCalibrated.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			If CalFlag = "0" Then
				chkCalibrated.CheckState = System.Windows.Forms.CheckState.Unchecked
			Else
				chkCalibrated.CheckState = System.Windows.Forms.CheckState.Indeterminate
			End If
		End If
	End Sub
	
	'Init scanner settings
	Private Sub InitSettings()
	Dim ColorMode As String
	Dim caps As Short
	
		If cmbScanners.SelectedIndex < 0 Then Exit Sub
		cmdOK.Enabled = True
		
		'Name of scanner
		SetScannerParam("Model", cmbScanners.Text)
		
		'Color settings
		caps = VB6.GetItemData(cmbScanners, cmbScanners.SelectedIndex)
		' Under Option Strict Off the masked value (1 or 0) converts to Boolean, so any nonzero
		' result enables color. Models without the color bit are forced to monochrome.
		If (caps And SCANNER_CAP_COLOR) Then
			grpColor.Enabled = True
			optColor.Enabled = True
			optMonochrome.Enabled = True
			
			ColorMode = GetScannerParam("Color Mode")
			If ColorMode = "COLOR" Then
				optColor.Checked = True
			Else
				optMonochrome.Checked = True
			End If
			
		Else
			grpColor.Enabled = False
			optColor.Enabled = False
			optMonochrome.Enabled = False
			optMonochrome.Checked = True
		End If
		
		'Update calibration flag for current scanner
		UpdateCalibrationFlag()
		
		'device info section
		If (caps And SCANNER_CAP_INFO) > 0 Then
			grpDevInfo.Enabled = True
			cmdRetrieve.Enabled = True
		Else
			grpDevInfo.Enabled = False
			cmdRetrieve.Enabled = False
		End If
		' Cleared on every selection so that values from a previous scanner are not shown until
		' Retrieve is pressed again.
		lblIDValue.Text = ""
		lblVersionVal.Text = ""
	End Sub
	
	Private Function ApplySettings() As Boolean
	Dim caps As Short
	
		If cmbScanners.SelectedIndex < 0 Then Return False
		
		caps = VB6.GetItemData(cmbScanners, cmbScanners.SelectedIndex)
		
		'Set the scanner name
		SetScannerParam("Model", cmbScanners.Text)

		' &HFFFFs is -1 as a Short, so any nonzero caps passes. For example, an info-only model
		' (8) still writes a color mode, which is monochrome because InitSettings forced it. Caps
		' of 0 skips this step.
		If caps And &HFFFFs Then
			'Set color mode
			If optColor.Checked Then
				SetScannerParam("Color Mode", "COLOR")
			Else
				SetScannerParam("Color Mode", "MONOCHROME")
			End If
		End If
	
		' Returns True whenever a model is selected. Callers abort their action on False.
		ApplySettings = True

	End Function
	
	Private Sub cmbScanners_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbScanners.SelectedIndexChanged
		If bInitDone = False Then
			Exit Sub
		End If
		InitSettings()
	End Sub
	
	Private Sub cmdCalibrate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalibrate.Click
	Dim CardFace As String
	Dim CardFound As Boolean
	
		If ApplySettings = False Then
			Exit Sub
		End If
		' Any placement value other than "Face Up" gets the face-down wording.
		If GetScannerParam("Card Placement") = "Face Up" Then
			CardFace = "Insert the calibration card with the blank side facing up."
		Else
			CardFace = "Insert the calibration card with the blank side facing down."
		End If

		' Repeats while CheckForCard returns True. If CardFound is True it calibrates and
		' refreshes the check box once; otherwise it prompts, and Cancel leaves. A False return
		' ends the loop without calibrating.
		Do While CheckForCard(CardFound)

			If CardFound Then

				CalibrateScanner()
				UpdateCalibrationFlag()
				Exit Do

			Else

				' Not able to use a message box on a non form
				'   Don't call the scanner while waiting

				If MsgBoxResult.Cancel = MsgBox(CardFace, MsgBoxStyle.OKCancel + MsgBoxStyle.Exclamation, "CardScan SDK Demo") Then
					Exit Sub
				End If

			End If

		Loop

	End Sub
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' Closes even if nothing is applied, but OK stays disabled until a model is selected.
		ApplySettings()
		Me.Close()
	End Sub
	
	Private Sub cmdRetrieve_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRetrieve.Click
		If ApplySettings() = False Then
			Exit Sub
		End If
		'Retrieve current scanner info
		lblIDValue.Text = GetScannerParam("Serial Number")
		lblVersionVal.Text = GetScannerParam("Firmware Version")
	End Sub
	
	'Initialize controls
	Private Sub CustomDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	Dim i As Short
	Dim ScannerName As String
	
		bInitDone = False
		
		LoadScannerCaps()
		
		ScannerName = GetScannerParam("Model")
		' Selects the first item whose text equals the stored model. With no match the index stays
		' -1, so InitSettings exits at once.
		For i = 0 To cmbScanners.Items.Count - 1
			If VB6.GetItemString(cmbScanners, i) = ScannerName Then
				cmbScanners.SelectedIndex = i
				Exit For
			End If
		Next i
		
		'If no scanner is selected, disable OK button
		If cmbScanners.SelectedIndex < 0 Then
			cmdOK.Enabled = False
		End If
		
		' Called explicitly because the change handler was suppressed while the selection above
		' was made.
		InitSettings()
		
		bInitDone = True
	End Sub
End Class
