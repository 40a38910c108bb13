Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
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
    Public MainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents cmdMoveFirst As System.Windows.Forms.Button
    Public WithEvents _txtField_4 As System.Windows.Forms.TextBox
    Public WithEvents cmdNext As System.Windows.Forms.Button
    Public WithEvents cmdPrevious As System.Windows.Forms.Button
    Public WithEvents cmdMoveLast As System.Windows.Forms.Button
    Public WithEvents _txtField_10 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_9 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_7 As System.Windows.Forms.TextBox
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdAddNew As System.Windows.Forms.Button
    Public WithEvents _txtField_11 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_0 As System.Windows.Forms.TextBox
    Public WithEvents frameMenu As System.Windows.Forms.GroupBox
    Public WithEvents lblfax As System.Windows.Forms.Label
    Public WithEvents lblphone As System.Windows.Forms.Label
    Public WithEvents _txtField_12 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_13 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_20 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_21 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_25 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_24 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_23 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_22 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_19 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_18 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_17 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_16 As System.Windows.Forms.TextBox
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtField_26 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_27 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_28 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_29 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_30 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_31 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_32 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_33 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_34 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_35 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_36 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_37 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_38 As System.Windows.Forms.TextBox
    Public WithEvents _txtField_39 As System.Windows.Forms.TextBox
    Public WithEvents lblemail As System.Windows.Forms.Label
    Public WithEvents lblwebpage As System.Windows.Forms.Label
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents imageCard As System.Windows.Forms.PictureBox
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents _txtField_40 As System.Windows.Forms.TextBox
    Public WithEvents _SSTab1_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents lblFirst As System.Windows.Forms.Label
    Public WithEvents lblMiddle As System.Windows.Forms.Label
    Public WithEvents lblLast As System.Windows.Forms.Label
    Public WithEvents frameName As System.Windows.Forms.GroupBox
    Public WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblCounter As System.Windows.Forms.Label
    Public WithEvents lblcompany As System.Windows.Forms.Label
    Public WithEvents lineDivider As System.Windows.Forms.Label
    Public WithEvents lblcountry As System.Windows.Forms.Label
    Public WithEvents lblpostal As System.Windows.Forms.Label
    Public WithEvents lblstate As System.Windows.Forms.Label
    Public WithEvents lblcity As System.Windows.Forms.Label
    Public WithEvents lblcategories As System.Windows.Forms.Label
    Public WithEvents lbltitle As System.Windows.Forms.Label
    Public WithEvents lbladdress As System.Windows.Forms.Label
    Public WithEvents txtField As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents mnuFile_New As System.Windows.Forms.MenuItem
    Public WithEvents mnuFile_Open As System.Windows.Forms.MenuItem
    Public WithEvents mnuFile_Seperator As System.Windows.Forms.MenuItem
    Public WithEvents mnuFile_Exit As System.Windows.Forms.MenuItem
    Public WithEvents mnuFile As System.Windows.Forms.MenuItem
    Public WithEvents mnuCard_AddNew As System.Windows.Forms.MenuItem
    Public WithEvents mnuCard_Delete As System.Windows.Forms.MenuItem
    Public WithEvents mnuCard_Save As System.Windows.Forms.MenuItem
    Public WithEvents mnuCard As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAddNew = New System.Windows.Forms.Button
        Me.cmdMoveFirst = New System.Windows.Forms.Button
        Me._txtField_4 = New System.Windows.Forms.TextBox
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.cmdMoveLast = New System.Windows.Forms.Button
        Me._txtField_10 = New System.Windows.Forms.TextBox
        Me._txtField_6 = New System.Windows.Forms.TextBox
        Me._txtField_9 = New System.Windows.Forms.TextBox
        Me._txtField_8 = New System.Windows.Forms.TextBox
        Me._txtField_7 = New System.Windows.Forms.TextBox
        Me._txtField_11 = New System.Windows.Forms.TextBox
        Me._txtField_3 = New System.Windows.Forms.TextBox
        Me._txtField_5 = New System.Windows.Forms.TextBox
        Me._txtField_2 = New System.Windows.Forms.TextBox
        Me._txtField_1 = New System.Windows.Forms.TextBox
        Me._txtField_0 = New System.Windows.Forms.TextBox
        Me.frameMenu = New System.Windows.Forms.GroupBox
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.lblfax = New System.Windows.Forms.Label
        Me.lblphone = New System.Windows.Forms.Label
        Me._txtField_12 = New System.Windows.Forms.TextBox
        Me._txtField_13 = New System.Windows.Forms.TextBox
        Me._txtField_14 = New System.Windows.Forms.TextBox
        Me._txtField_15 = New System.Windows.Forms.TextBox
        Me._txtField_20 = New System.Windows.Forms.TextBox
        Me._txtField_21 = New System.Windows.Forms.TextBox
        Me._txtField_25 = New System.Windows.Forms.TextBox
        Me._txtField_24 = New System.Windows.Forms.TextBox
        Me._txtField_23 = New System.Windows.Forms.TextBox
        Me._txtField_22 = New System.Windows.Forms.TextBox
        Me._txtField_19 = New System.Windows.Forms.TextBox
        Me._txtField_18 = New System.Windows.Forms.TextBox
        Me._txtField_17 = New System.Windows.Forms.TextBox
        Me._txtField_16 = New System.Windows.Forms.TextBox
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me._txtField_26 = New System.Windows.Forms.TextBox
        Me._txtField_27 = New System.Windows.Forms.TextBox
        Me._txtField_28 = New System.Windows.Forms.TextBox
        Me._txtField_29 = New System.Windows.Forms.TextBox
        Me._txtField_30 = New System.Windows.Forms.TextBox
        Me._txtField_31 = New System.Windows.Forms.TextBox
        Me._txtField_32 = New System.Windows.Forms.TextBox
        Me._txtField_33 = New System.Windows.Forms.TextBox
        Me._txtField_34 = New System.Windows.Forms.TextBox
        Me._txtField_35 = New System.Windows.Forms.TextBox
        Me._txtField_36 = New System.Windows.Forms.TextBox
        Me._txtField_37 = New System.Windows.Forms.TextBox
        Me._txtField_38 = New System.Windows.Forms.TextBox
        Me._txtField_39 = New System.Windows.Forms.TextBox
        Me.lblemail = New System.Windows.Forms.Label
        Me.lblwebpage = New System.Windows.Forms.Label
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.imageCard = New System.Windows.Forms.PictureBox
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
        Me._txtField_40 = New System.Windows.Forms.TextBox
        Me.frameName = New System.Windows.Forms.GroupBox
        Me.lblFirst = New System.Windows.Forms.Label
        Me.lblMiddle = New System.Windows.Forms.Label
        Me.lblLast = New System.Windows.Forms.Label
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblCounter = New System.Windows.Forms.Label
        Me.lblcompany = New System.Windows.Forms.Label
        Me.lineDivider = New System.Windows.Forms.Label
        Me.lblcountry = New System.Windows.Forms.Label
        Me.lblpostal = New System.Windows.Forms.Label
        Me.lblstate = New System.Windows.Forms.Label
        Me.lblcity = New System.Windows.Forms.Label
        Me.lblcategories = New System.Windows.Forms.Label
        Me.lbltitle = New System.Windows.Forms.Label
        Me.lbladdress = New System.Windows.Forms.Label
        Me.txtField = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFile_New = New System.Windows.Forms.MenuItem
        Me.mnuFile_Open = New System.Windows.Forms.MenuItem
        Me.mnuFile_Seperator = New System.Windows.Forms.MenuItem
        Me.mnuFile_Exit = New System.Windows.Forms.MenuItem
        Me.mnuCard = New System.Windows.Forms.MenuItem
        Me.mnuCard_AddNew = New System.Windows.Forms.MenuItem
        Me.mnuCard_Delete = New System.Windows.Forms.MenuItem
        Me.mnuCard_Save = New System.Windows.Forms.MenuItem
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        Me.frameName.SuspendLayout()
        CType(Me.txtField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(544, 296)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(57, 22)
        Me.cmdExit.TabIndex = 48
        Me.cmdExit.Text = "&Exit"
        Me.ToolTip1.SetToolTip(Me.cmdExit, "Click here to quit the program")
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Enabled = False
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(480, 296)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(57, 22)
        Me.cmdSave.TabIndex = 47
        Me.cmdSave.Text = "&Save"
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Click here to save this card info")
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.Enabled = False
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(408, 296)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(65, 22)
        Me.cmdDelete.TabIndex = 46
        Me.cmdDelete.Text = "&Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Click here to delete this card")
        '
        'cmdAddNew
        '
        Me.cmdAddNew.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddNew.Enabled = False
        Me.cmdAddNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddNew.Location = New System.Drawing.Point(336, 296)
        Me.cmdAddNew.Name = "cmdAddNew"
        Me.cmdAddNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddNew.Size = New System.Drawing.Size(65, 22)
        Me.cmdAddNew.TabIndex = 45
        Me.cmdAddNew.Text = "&Add New"
        Me.ToolTip1.SetToolTip(Me.cmdAddNew, "Click here to add new card.")
        '
        'cmdMoveFirst
        '
        Me.cmdMoveFirst.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMoveFirst.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMoveFirst.Enabled = False
        Me.cmdMoveFirst.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMoveFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMoveFirst.Image = CType(resources.GetObject("cmdMoveFirst.Image"), System.Drawing.Image)
        Me.cmdMoveFirst.Location = New System.Drawing.Point(8, 296)
        Me.cmdMoveFirst.Name = "cmdMoveFirst"
        Me.cmdMoveFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMoveFirst.Size = New System.Drawing.Size(25, 22)
        Me.cmdMoveFirst.TabIndex = 66
        Me.cmdMoveFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtField_4
        '
        Me._txtField_4.AcceptsReturn = True
        Me._txtField_4.AutoSize = False
        Me._txtField_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_4, CType(4, Short))
        Me._txtField_4.Location = New System.Drawing.Point(72, 80)
        Me._txtField_4.MaxLength = 0
        Me._txtField_4.Name = "_txtField_4"
        Me._txtField_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_4.Size = New System.Drawing.Size(169, 20)
        Me._txtField_4.TabIndex = 4
        Me._txtField_4.Tag = "Company"
        Me._txtField_4.Text = ""
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNext.Enabled = False
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Image = CType(resources.GetObject("cmdNext.Image"), System.Drawing.Image)
        Me.cmdNext.Location = New System.Drawing.Point(136, 296)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNext.Size = New System.Drawing.Size(25, 22)
        Me.cmdNext.TabIndex = 43
        Me.cmdNext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdPrevious
        '
        Me.cmdPrevious.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrevious.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrevious.Enabled = False
        Me.cmdPrevious.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrevious.Image = CType(resources.GetObject("cmdPrevious.Image"), System.Drawing.Image)
        Me.cmdPrevious.Location = New System.Drawing.Point(32, 296)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrevious.Size = New System.Drawing.Size(25, 22)
        Me.cmdPrevious.TabIndex = 42
        Me.cmdPrevious.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdMoveLast
        '
        Me.cmdMoveLast.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMoveLast.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMoveLast.Enabled = False
        Me.cmdMoveLast.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMoveLast.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMoveLast.Image = CType(resources.GetObject("cmdMoveLast.Image"), System.Drawing.Image)
        Me.cmdMoveLast.Location = New System.Drawing.Point(160, 296)
        Me.cmdMoveLast.Name = "cmdMoveLast"
        Me.cmdMoveLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMoveLast.Size = New System.Drawing.Size(25, 22)
        Me.cmdMoveLast.TabIndex = 44
        Me.cmdMoveLast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtField_10
        '
        Me._txtField_10.AcceptsReturn = True
        Me._txtField_10.AutoSize = False
        Me._txtField_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_10, CType(10, Short))
        Me._txtField_10.Location = New System.Drawing.Point(72, 224)
        Me._txtField_10.MaxLength = 0
        Me._txtField_10.Name = "_txtField_10"
        Me._txtField_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_10.Size = New System.Drawing.Size(169, 20)
        Me._txtField_10.TabIndex = 10
        Me._txtField_10.Tag = "Country"
        Me._txtField_10.Text = ""
        '
        '_txtField_6
        '
        Me._txtField_6.AcceptsReturn = True
        Me._txtField_6.AutoSize = False
        Me._txtField_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_6, CType(6, Short))
        Me._txtField_6.Location = New System.Drawing.Point(72, 128)
        Me._txtField_6.MaxLength = 0
        Me._txtField_6.Name = "_txtField_6"
        Me._txtField_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_6.Size = New System.Drawing.Size(169, 20)
        Me._txtField_6.TabIndex = 6
        Me._txtField_6.Tag = "Address Line 2"
        Me._txtField_6.Text = ""
        '
        '_txtField_9
        '
        Me._txtField_9.AcceptsReturn = True
        Me._txtField_9.AutoSize = False
        Me._txtField_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_9, CType(9, Short))
        Me._txtField_9.Location = New System.Drawing.Point(72, 200)
        Me._txtField_9.MaxLength = 0
        Me._txtField_9.Name = "_txtField_9"
        Me._txtField_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_9.Size = New System.Drawing.Size(169, 20)
        Me._txtField_9.TabIndex = 9
        Me._txtField_9.Tag = "Zip Code"
        Me._txtField_9.Text = ""
        '
        '_txtField_8
        '
        Me._txtField_8.AcceptsReturn = True
        Me._txtField_8.AutoSize = False
        Me._txtField_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_8, CType(8, Short))
        Me._txtField_8.Location = New System.Drawing.Point(72, 176)
        Me._txtField_8.MaxLength = 0
        Me._txtField_8.Name = "_txtField_8"
        Me._txtField_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_8.Size = New System.Drawing.Size(169, 20)
        Me._txtField_8.TabIndex = 8
        Me._txtField_8.Tag = "State"
        Me._txtField_8.Text = ""
        '
        '_txtField_7
        '
        Me._txtField_7.AcceptsReturn = True
        Me._txtField_7.AutoSize = False
        Me._txtField_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_7, CType(7, Short))
        Me._txtField_7.Location = New System.Drawing.Point(72, 152)
        Me._txtField_7.MaxLength = 0
        Me._txtField_7.Name = "_txtField_7"
        Me._txtField_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_7.Size = New System.Drawing.Size(169, 20)
        Me._txtField_7.TabIndex = 7
        Me._txtField_7.Tag = "City"
        Me._txtField_7.Text = ""
        '
        '_txtField_11
        '
        Me._txtField_11.AcceptsReturn = True
        Me._txtField_11.AutoSize = False
        Me._txtField_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_11, CType(11, Short))
        Me._txtField_11.Location = New System.Drawing.Point(72, 248)
        Me._txtField_11.MaxLength = 0
        Me._txtField_11.Multiline = True
        Me._txtField_11.Name = "_txtField_11"
        Me._txtField_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_11.Size = New System.Drawing.Size(169, 33)
        Me._txtField_11.TabIndex = 11
        Me._txtField_11.Tag = "Categories"
        Me._txtField_11.Text = ""
        '
        '_txtField_3
        '
        Me._txtField_3.AcceptsReturn = True
        Me._txtField_3.AutoSize = False
        Me._txtField_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_3, CType(3, Short))
        Me._txtField_3.Location = New System.Drawing.Point(72, 56)
        Me._txtField_3.MaxLength = 0
        Me._txtField_3.Multiline = True
        Me._txtField_3.Name = "_txtField_3"
        Me._txtField_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_3.Size = New System.Drawing.Size(169, 20)
        Me._txtField_3.TabIndex = 3
        Me._txtField_3.Tag = "Title"
        Me._txtField_3.Text = ""
        '
        '_txtField_5
        '
        Me._txtField_5.AcceptsReturn = True
        Me._txtField_5.AutoSize = False
        Me._txtField_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_5, CType(5, Short))
        Me._txtField_5.Location = New System.Drawing.Point(72, 104)
        Me._txtField_5.MaxLength = 0
        Me._txtField_5.Multiline = True
        Me._txtField_5.Name = "_txtField_5"
        Me._txtField_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_5.Size = New System.Drawing.Size(169, 20)
        Me._txtField_5.TabIndex = 5
        Me._txtField_5.Tag = "Address Line 1"
        Me._txtField_5.Text = ""
        '
        '_txtField_2
        '
        Me._txtField_2.AcceptsReturn = True
        Me._txtField_2.AutoSize = False
        Me._txtField_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_2, CType(2, Short))
        Me._txtField_2.Location = New System.Drawing.Point(400, 24)
        Me._txtField_2.MaxLength = 0
        Me._txtField_2.Name = "_txtField_2"
        Me._txtField_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_2.Size = New System.Drawing.Size(193, 20)
        Me._txtField_2.TabIndex = 2
        Me._txtField_2.Tag = "Last Name"
        Me._txtField_2.Text = ""
        '
        '_txtField_1
        '
        Me._txtField_1.AcceptsReturn = True
        Me._txtField_1.AutoSize = False
        Me._txtField_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_1, CType(1, Short))
        Me._txtField_1.Location = New System.Drawing.Point(288, 24)
        Me._txtField_1.MaxLength = 0
        Me._txtField_1.Name = "_txtField_1"
        Me._txtField_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_1.Size = New System.Drawing.Size(73, 20)
        Me._txtField_1.TabIndex = 1
        Me._txtField_1.Tag = "Middle Name"
        Me._txtField_1.Text = ""
        '
        '_txtField_0
        '
        Me._txtField_0.AcceptsReturn = True
        Me._txtField_0.AutoSize = False
        Me._txtField_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_0, CType(0, Short))
        Me._txtField_0.Location = New System.Drawing.Point(72, 24)
        Me._txtField_0.MaxLength = 0
        Me._txtField_0.Name = "_txtField_0"
        Me._txtField_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_0.Size = New System.Drawing.Size(169, 20)
        Me._txtField_0.TabIndex = 0
        Me._txtField_0.Tag = "First Name"
        Me._txtField_0.Text = ""
        '
        'frameMenu
        '
        Me.frameMenu.BackColor = System.Drawing.SystemColors.Control
        Me.frameMenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameMenu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameMenu.Location = New System.Drawing.Point(0, 0)
        Me.frameMenu.Name = "frameMenu"
        Me.frameMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameMenu.Size = New System.Drawing.Size(603, 2)
        Me.frameMenu.TabIndex = 56
        Me.frameMenu.TabStop = False
        '
        'SSTab1
        '
        Me.SSTab1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 19)
        Me.SSTab1.Location = New System.Drawing.Point(248, 48)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(352, 225)
        Me.SSTab1.TabIndex = 41
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.lblfax)
        Me._SSTab1_TabPage0.Controls.Add(Me.lblphone)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_12)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_13)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_14)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_15)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_20)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_21)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_25)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_24)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_23)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_22)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_19)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_18)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_17)
        Me._SSTab1_TabPage0.Controls.Add(Me._txtField_16)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 4)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(344, 198)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Phone"
        '
        'lblfax
        '
        Me.lblfax.AutoSize = True
        Me.lblfax.BackColor = System.Drawing.SystemColors.Control
        Me.lblfax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblfax.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblfax.Location = New System.Drawing.Point(8, 36)
        Me.lblfax.Name = "lblfax"
        Me.lblfax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblfax.Size = New System.Drawing.Size(25, 16)
        Me.lblfax.TabIndex = 63
        Me.lblfax.Text = "Fax:"
        '
        'lblphone
        '
        Me.lblphone.AutoSize = True
        Me.lblphone.BackColor = System.Drawing.SystemColors.Control
        Me.lblphone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblphone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblphone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblphone.Location = New System.Drawing.Point(8, 12)
        Me.lblphone.Name = "lblphone"
        Me.lblphone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblphone.Size = New System.Drawing.Size(39, 16)
        Me.lblphone.TabIndex = 64
        Me.lblphone.Text = "Phone:"
        '
        '_txtField_12
        '
        Me._txtField_12.AcceptsReturn = True
        Me._txtField_12.AutoSize = False
        Me._txtField_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_12, CType(12, Short))
        Me._txtField_12.Location = New System.Drawing.Point(96, 8)
        Me._txtField_12.MaxLength = 0
        Me._txtField_12.Name = "_txtField_12"
        Me._txtField_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_12.Size = New System.Drawing.Size(249, 19)
        Me._txtField_12.TabIndex = 12
        Me._txtField_12.Tag = "Phone"
        Me._txtField_12.Text = ""
        '
        '_txtField_13
        '
        Me._txtField_13.AcceptsReturn = True
        Me._txtField_13.AutoSize = False
        Me._txtField_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_13, CType(13, Short))
        Me._txtField_13.Location = New System.Drawing.Point(96, 32)
        Me._txtField_13.MaxLength = 0
        Me._txtField_13.Name = "_txtField_13"
        Me._txtField_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_13.Size = New System.Drawing.Size(249, 19)
        Me._txtField_13.TabIndex = 13
        Me._txtField_13.Tag = "Fax"
        Me._txtField_13.Text = ""
        '
        '_txtField_14
        '
        Me._txtField_14.AcceptsReturn = True
        Me._txtField_14.AutoSize = False
        Me._txtField_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_14, CType(14, Short))
        Me._txtField_14.Location = New System.Drawing.Point(96, 56)
        Me._txtField_14.MaxLength = 0
        Me._txtField_14.Name = "_txtField_14"
        Me._txtField_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_14.Size = New System.Drawing.Size(249, 19)
        Me._txtField_14.TabIndex = 15
        Me._txtField_14.Tag = "Phone 1"
        Me._txtField_14.Text = ""
        '
        '_txtField_15
        '
        Me._txtField_15.AcceptsReturn = True
        Me._txtField_15.AutoSize = False
        Me._txtField_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_15, CType(15, Short))
        Me._txtField_15.Location = New System.Drawing.Point(96, 80)
        Me._txtField_15.MaxLength = 0
        Me._txtField_15.Name = "_txtField_15"
        Me._txtField_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_15.Size = New System.Drawing.Size(249, 19)
        Me._txtField_15.TabIndex = 17
        Me._txtField_15.Tag = "Phone 2"
        Me._txtField_15.Text = ""
        '
        '_txtField_20
        '
        Me._txtField_20.AcceptsReturn = True
        Me._txtField_20.AutoSize = False
        Me._txtField_20.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_20, CType(20, Short))
        Me._txtField_20.Location = New System.Drawing.Point(8, 56)
        Me._txtField_20.MaxLength = 0
        Me._txtField_20.Name = "_txtField_20"
        Me._txtField_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_20.Size = New System.Drawing.Size(81, 19)
        Me._txtField_20.TabIndex = 14
        Me._txtField_20.Tag = "Phone 1.Label"
        Me._txtField_20.Text = ""
        '
        '_txtField_21
        '
        Me._txtField_21.AcceptsReturn = True
        Me._txtField_21.AutoSize = False
        Me._txtField_21.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_21, CType(21, Short))
        Me._txtField_21.Location = New System.Drawing.Point(8, 80)
        Me._txtField_21.MaxLength = 0
        Me._txtField_21.Name = "_txtField_21"
        Me._txtField_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_21.Size = New System.Drawing.Size(81, 19)
        Me._txtField_21.TabIndex = 16
        Me._txtField_21.Tag = "Phone 2.Label"
        Me._txtField_21.Text = ""
        '
        '_txtField_25
        '
        Me._txtField_25.AcceptsReturn = True
        Me._txtField_25.AutoSize = False
        Me._txtField_25.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_25, CType(25, Short))
        Me._txtField_25.Location = New System.Drawing.Point(8, 176)
        Me._txtField_25.MaxLength = 0
        Me._txtField_25.Name = "_txtField_25"
        Me._txtField_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_25.Size = New System.Drawing.Size(81, 19)
        Me._txtField_25.TabIndex = 24
        Me._txtField_25.Tag = "Phone 6.Label"
        Me._txtField_25.Text = ""
        '
        '_txtField_24
        '
        Me._txtField_24.AcceptsReturn = True
        Me._txtField_24.AutoSize = False
        Me._txtField_24.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_24, CType(24, Short))
        Me._txtField_24.Location = New System.Drawing.Point(8, 152)
        Me._txtField_24.MaxLength = 0
        Me._txtField_24.Name = "_txtField_24"
        Me._txtField_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_24.Size = New System.Drawing.Size(81, 19)
        Me._txtField_24.TabIndex = 22
        Me._txtField_24.Tag = "Phone 5.Label"
        Me._txtField_24.Text = ""
        '
        '_txtField_23
        '
        Me._txtField_23.AcceptsReturn = True
        Me._txtField_23.AutoSize = False
        Me._txtField_23.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_23, CType(23, Short))
        Me._txtField_23.Location = New System.Drawing.Point(8, 128)
        Me._txtField_23.MaxLength = 0
        Me._txtField_23.Name = "_txtField_23"
        Me._txtField_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_23.Size = New System.Drawing.Size(81, 19)
        Me._txtField_23.TabIndex = 20
        Me._txtField_23.Tag = "Phone 4.Label"
        Me._txtField_23.Text = ""
        '
        '_txtField_22
        '
        Me._txtField_22.AcceptsReturn = True
        Me._txtField_22.AutoSize = False
        Me._txtField_22.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_22, CType(22, Short))
        Me._txtField_22.Location = New System.Drawing.Point(8, 104)
        Me._txtField_22.MaxLength = 0
        Me._txtField_22.Name = "_txtField_22"
        Me._txtField_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_22.Size = New System.Drawing.Size(81, 19)
        Me._txtField_22.TabIndex = 18
        Me._txtField_22.Tag = "Phone 3.Label"
        Me._txtField_22.Text = ""
        '
        '_txtField_19
        '
        Me._txtField_19.AcceptsReturn = True
        Me._txtField_19.AutoSize = False
        Me._txtField_19.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_19, CType(19, Short))
        Me._txtField_19.Location = New System.Drawing.Point(96, 176)
        Me._txtField_19.MaxLength = 0
        Me._txtField_19.Name = "_txtField_19"
        Me._txtField_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_19.Size = New System.Drawing.Size(249, 19)
        Me._txtField_19.TabIndex = 25
        Me._txtField_19.Tag = "Phone 6"
        Me._txtField_19.Text = ""
        '
        '_txtField_18
        '
        Me._txtField_18.AcceptsReturn = True
        Me._txtField_18.AutoSize = False
        Me._txtField_18.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_18, CType(18, Short))
        Me._txtField_18.Location = New System.Drawing.Point(96, 152)
        Me._txtField_18.MaxLength = 0
        Me._txtField_18.Name = "_txtField_18"
        Me._txtField_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_18.Size = New System.Drawing.Size(249, 19)
        Me._txtField_18.TabIndex = 23
        Me._txtField_18.Tag = "Phone 5"
        Me._txtField_18.Text = ""
        '
        '_txtField_17
        '
        Me._txtField_17.AcceptsReturn = True
        Me._txtField_17.AutoSize = False
        Me._txtField_17.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_17, CType(17, Short))
        Me._txtField_17.Location = New System.Drawing.Point(96, 128)
        Me._txtField_17.MaxLength = 0
        Me._txtField_17.Name = "_txtField_17"
        Me._txtField_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_17.Size = New System.Drawing.Size(249, 19)
        Me._txtField_17.TabIndex = 21
        Me._txtField_17.Tag = "Phone 4"
        Me._txtField_17.Text = ""
        '
        '_txtField_16
        '
        Me._txtField_16.AcceptsReturn = True
        Me._txtField_16.AutoSize = False
        Me._txtField_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_16, CType(16, Short))
        Me._txtField_16.Location = New System.Drawing.Point(96, 104)
        Me._txtField_16.MaxLength = 0
        Me._txtField_16.Name = "_txtField_16"
        Me._txtField_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_16.Size = New System.Drawing.Size(249, 19)
        Me._txtField_16.TabIndex = 19
        Me._txtField_16.Tag = "Phone 3"
        Me._txtField_16.Text = ""
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_26)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_27)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_28)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_29)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_30)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_31)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_32)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_33)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_34)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_35)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_36)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_37)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_38)
        Me._SSTab1_TabPage1.Controls.Add(Me._txtField_39)
        Me._SSTab1_TabPage1.Controls.Add(Me.lblemail)
        Me._SSTab1_TabPage1.Controls.Add(Me.lblwebpage)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 4)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(344, 198)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Email"
        '
        '_txtField_26
        '
        Me._txtField_26.AcceptsReturn = True
        Me._txtField_26.AutoSize = False
        Me._txtField_26.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_26, CType(26, Short))
        Me._txtField_26.Location = New System.Drawing.Point(96, 8)
        Me._txtField_26.MaxLength = 0
        Me._txtField_26.Name = "_txtField_26"
        Me._txtField_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_26.Size = New System.Drawing.Size(249, 19)
        Me._txtField_26.TabIndex = 26
        Me._txtField_26.Tag = "Email"
        Me._txtField_26.Text = ""
        '
        '_txtField_27
        '
        Me._txtField_27.AcceptsReturn = True
        Me._txtField_27.AutoSize = False
        Me._txtField_27.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_27, CType(27, Short))
        Me._txtField_27.Location = New System.Drawing.Point(96, 32)
        Me._txtField_27.MaxLength = 0
        Me._txtField_27.Name = "_txtField_27"
        Me._txtField_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_27.Size = New System.Drawing.Size(249, 19)
        Me._txtField_27.TabIndex = 27
        Me._txtField_27.Tag = "Web Page"
        Me._txtField_27.Text = ""
        '
        '_txtField_28
        '
        Me._txtField_28.AcceptsReturn = True
        Me._txtField_28.AutoSize = False
        Me._txtField_28.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_28, CType(28, Short))
        Me._txtField_28.Location = New System.Drawing.Point(96, 56)
        Me._txtField_28.MaxLength = 0
        Me._txtField_28.Name = "_txtField_28"
        Me._txtField_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_28.Size = New System.Drawing.Size(249, 19)
        Me._txtField_28.TabIndex = 29
        Me._txtField_28.Tag = "Email 1"
        Me._txtField_28.Text = ""
        '
        '_txtField_29
        '
        Me._txtField_29.AcceptsReturn = True
        Me._txtField_29.AutoSize = False
        Me._txtField_29.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_29, CType(29, Short))
        Me._txtField_29.Location = New System.Drawing.Point(96, 80)
        Me._txtField_29.MaxLength = 0
        Me._txtField_29.Name = "_txtField_29"
        Me._txtField_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_29.Size = New System.Drawing.Size(249, 19)
        Me._txtField_29.TabIndex = 31
        Me._txtField_29.Tag = "Email 2"
        Me._txtField_29.Text = ""
        '
        '_txtField_30
        '
        Me._txtField_30.AcceptsReturn = True
        Me._txtField_30.AutoSize = False
        Me._txtField_30.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_30, CType(30, Short))
        Me._txtField_30.Location = New System.Drawing.Point(96, 104)
        Me._txtField_30.MaxLength = 0
        Me._txtField_30.Name = "_txtField_30"
        Me._txtField_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_30.Size = New System.Drawing.Size(249, 19)
        Me._txtField_30.TabIndex = 33
        Me._txtField_30.Tag = "Email 3"
        Me._txtField_30.Text = ""
        '
        '_txtField_31
        '
        Me._txtField_31.AcceptsReturn = True
        Me._txtField_31.AutoSize = False
        Me._txtField_31.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_31, CType(31, Short))
        Me._txtField_31.Location = New System.Drawing.Point(96, 128)
        Me._txtField_31.MaxLength = 0
        Me._txtField_31.Name = "_txtField_31"
        Me._txtField_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_31.Size = New System.Drawing.Size(249, 19)
        Me._txtField_31.TabIndex = 35
        Me._txtField_31.Tag = "Email 4"
        Me._txtField_31.Text = ""
        '
        '_txtField_32
        '
        Me._txtField_32.AcceptsReturn = True
        Me._txtField_32.AutoSize = False
        Me._txtField_32.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_32, CType(32, Short))
        Me._txtField_32.Location = New System.Drawing.Point(96, 152)
        Me._txtField_32.MaxLength = 0
        Me._txtField_32.Name = "_txtField_32"
        Me._txtField_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_32.Size = New System.Drawing.Size(249, 19)
        Me._txtField_32.TabIndex = 37
        Me._txtField_32.Tag = "Email 5"
        Me._txtField_32.Text = ""
        '
        '_txtField_33
        '
        Me._txtField_33.AcceptsReturn = True
        Me._txtField_33.AutoSize = False
        Me._txtField_33.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_33, CType(33, Short))
        Me._txtField_33.Location = New System.Drawing.Point(96, 176)
        Me._txtField_33.MaxLength = 0
        Me._txtField_33.Name = "_txtField_33"
        Me._txtField_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_33.Size = New System.Drawing.Size(249, 19)
        Me._txtField_33.TabIndex = 39
        Me._txtField_33.Tag = "Email 6"
        Me._txtField_33.Text = ""
        '
        '_txtField_34
        '
        Me._txtField_34.AcceptsReturn = True
        Me._txtField_34.AutoSize = False
        Me._txtField_34.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_34, CType(34, Short))
        Me._txtField_34.Location = New System.Drawing.Point(8, 56)
        Me._txtField_34.MaxLength = 0
        Me._txtField_34.Name = "_txtField_34"
        Me._txtField_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_34.Size = New System.Drawing.Size(81, 19)
        Me._txtField_34.TabIndex = 28
        Me._txtField_34.Tag = "Email 1.Label"
        Me._txtField_34.Text = ""
        '
        '_txtField_35
        '
        Me._txtField_35.AcceptsReturn = True
        Me._txtField_35.AutoSize = False
        Me._txtField_35.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_35, CType(35, Short))
        Me._txtField_35.Location = New System.Drawing.Point(8, 80)
        Me._txtField_35.MaxLength = 0
        Me._txtField_35.Name = "_txtField_35"
        Me._txtField_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_35.Size = New System.Drawing.Size(81, 19)
        Me._txtField_35.TabIndex = 30
        Me._txtField_35.Tag = "Email 2.Label"
        Me._txtField_35.Text = ""
        '
        '_txtField_36
        '
        Me._txtField_36.AcceptsReturn = True
        Me._txtField_36.AutoSize = False
        Me._txtField_36.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_36, CType(36, Short))
        Me._txtField_36.Location = New System.Drawing.Point(8, 104)
        Me._txtField_36.MaxLength = 0
        Me._txtField_36.Name = "_txtField_36"
        Me._txtField_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_36.Size = New System.Drawing.Size(81, 19)
        Me._txtField_36.TabIndex = 32
        Me._txtField_36.Tag = "Email 3.Label"
        Me._txtField_36.Text = ""
        '
        '_txtField_37
        '
        Me._txtField_37.AcceptsReturn = True
        Me._txtField_37.AutoSize = False
        Me._txtField_37.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_37, CType(37, Short))
        Me._txtField_37.Location = New System.Drawing.Point(8, 128)
        Me._txtField_37.MaxLength = 0
        Me._txtField_37.Name = "_txtField_37"
        Me._txtField_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_37.Size = New System.Drawing.Size(81, 19)
        Me._txtField_37.TabIndex = 34
        Me._txtField_37.Tag = "Email 4.Label"
        Me._txtField_37.Text = ""
        '
        '_txtField_38
        '
        Me._txtField_38.AcceptsReturn = True
        Me._txtField_38.AutoSize = False
        Me._txtField_38.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_38, CType(38, Short))
        Me._txtField_38.Location = New System.Drawing.Point(8, 152)
        Me._txtField_38.MaxLength = 0
        Me._txtField_38.Name = "_txtField_38"
        Me._txtField_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_38.Size = New System.Drawing.Size(81, 19)
        Me._txtField_38.TabIndex = 36
        Me._txtField_38.Tag = "Email 5.Label"
        Me._txtField_38.Text = ""
        '
        '_txtField_39
        '
        Me._txtField_39.AcceptsReturn = True
        Me._txtField_39.AutoSize = False
        Me._txtField_39.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_39, CType(39, Short))
        Me._txtField_39.Location = New System.Drawing.Point(8, 176)
        Me._txtField_39.MaxLength = 0
        Me._txtField_39.Name = "_txtField_39"
        Me._txtField_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_39.Size = New System.Drawing.Size(81, 20)
        Me._txtField_39.TabIndex = 38
        Me._txtField_39.Tag = "Email 6.Label"
        Me._txtField_39.Text = ""
        '
        'lblemail
        '
        Me.lblemail.AutoSize = True
        Me.lblemail.BackColor = System.Drawing.SystemColors.Control
        Me.lblemail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblemail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblemail.Location = New System.Drawing.Point(8, 12)
        Me.lblemail.Name = "lblemail"
        Me.lblemail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblemail.Size = New System.Drawing.Size(35, 16)
        Me.lblemail.TabIndex = 57
        Me.lblemail.Text = "Email:"
        '
        'lblwebpage
        '
        Me.lblwebpage.AutoSize = True
        Me.lblwebpage.BackColor = System.Drawing.SystemColors.Control
        Me.lblwebpage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblwebpage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebpage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblwebpage.Location = New System.Drawing.Point(8, 36)
        Me.lblwebpage.Name = "lblwebpage"
        Me.lblwebpage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblwebpage.Size = New System.Drawing.Size(58, 16)
        Me.lblwebpage.TabIndex = 58
        Me.lblwebpage.Text = "Web Page:"
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me.imageCard)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 4)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(344, 198)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Image"
        '
        'imageCard
        '
        Me.imageCard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imageCard.Cursor = System.Windows.Forms.Cursors.Default
        Me.imageCard.Location = New System.Drawing.Point(8, 8)
        Me.imageCard.Name = "imageCard"
        Me.imageCard.Size = New System.Drawing.Size(336, 190)
        Me.imageCard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imageCard.TabIndex = 0
        Me.imageCard.TabStop = False
        '
        '_SSTab1_TabPage3
        '
        Me._SSTab1_TabPage3.Controls.Add(Me._txtField_40)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 4)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(344, 198)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Notes"
        '
        '_txtField_40
        '
        Me._txtField_40.AcceptsReturn = True
        Me._txtField_40.AutoSize = False
        Me._txtField_40.BackColor = System.Drawing.SystemColors.Window
        Me._txtField_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtField_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtField_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtField.SetIndex(Me._txtField_40, CType(40, Short))
        Me._txtField_40.Location = New System.Drawing.Point(8, 8)
        Me._txtField_40.MaxLength = 0
        Me._txtField_40.Multiline = True
        Me._txtField_40.Name = "_txtField_40"
        Me._txtField_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtField_40.Size = New System.Drawing.Size(336, 185)
        Me._txtField_40.TabIndex = 40
        Me._txtField_40.Tag = "Notes"
        Me._txtField_40.Text = ""
        '
        'frameName
        '
        Me.frameName.BackColor = System.Drawing.SystemColors.Control
        Me.frameName.Controls.Add(Me.lblFirst)
        Me.frameName.Controls.Add(Me.lblMiddle)
        Me.frameName.Controls.Add(Me.lblLast)
        Me.frameName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameName.Location = New System.Drawing.Point(8, 8)
        Me.frameName.Name = "frameName"
        Me.frameName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameName.Size = New System.Drawing.Size(593, 41)
        Me.frameName.TabIndex = 59
        Me.frameName.TabStop = False
        Me.frameName.Text = "Name"
        '
        'lblFirst
        '
        Me.lblFirst.BackColor = System.Drawing.SystemColors.Control
        Me.lblFirst.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFirst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFirst.Location = New System.Drawing.Point(8, 16)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirst.Size = New System.Drawing.Size(48, 13)
        Me.lblFirst.TabIndex = 60
        Me.lblFirst.Text = "&First:"
        '
        'lblMiddle
        '
        Me.lblMiddle.AutoSize = True
        Me.lblMiddle.BackColor = System.Drawing.SystemColors.Control
        Me.lblMiddle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMiddle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiddle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMiddle.Location = New System.Drawing.Point(240, 16)
        Me.lblMiddle.Name = "lblMiddle"
        Me.lblMiddle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMiddle.Size = New System.Drawing.Size(39, 16)
        Me.lblMiddle.TabIndex = 61
        Me.lblMiddle.Text = "&Middle:"
        '
        'lblLast
        '
        Me.lblLast.AutoSize = True
        Me.lblLast.BackColor = System.Drawing.SystemColors.Control
        Me.lblLast.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLast.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLast.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLast.Location = New System.Drawing.Point(360, 16)
        Me.lblLast.Name = "lblLast"
        Me.lblLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLast.Size = New System.Drawing.Size(28, 16)
        Me.lblLast.TabIndex = 62
        Me.lblLast.Text = "Last:"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Line2.Location = New System.Drawing.Point(56, 318)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(80, 1)
        Me.Line2.TabIndex = 68
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Line1.Location = New System.Drawing.Point(56, 296)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(80, 1)
        Me.Line1.TabIndex = 69
        '
        'lblCounter
        '
        Me.lblCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCounter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCounter.Location = New System.Drawing.Point(56, 300)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCounter.Size = New System.Drawing.Size(81, 14)
        Me.lblCounter.TabIndex = 67
        Me.lblCounter.Text = "Label1"
        Me.lblCounter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblcompany
        '
        Me.lblcompany.AutoSize = True
        Me.lblcompany.BackColor = System.Drawing.SystemColors.Control
        Me.lblcompany.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcompany.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcompany.Location = New System.Drawing.Point(8, 80)
        Me.lblcompany.Name = "lblcompany"
        Me.lblcompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcompany.Size = New System.Drawing.Size(54, 16)
        Me.lblcompany.TabIndex = 65
        Me.lblcompany.Text = "Compa&ny:"
        '
        'lineDivider
        '
        Me.lineDivider.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lineDivider.Location = New System.Drawing.Point(8, 288)
        Me.lineDivider.Name = "lineDivider"
        Me.lineDivider.Size = New System.Drawing.Size(592, 1)
        Me.lineDivider.TabIndex = 70
        '
        'lblcountry
        '
        Me.lblcountry.AutoSize = True
        Me.lblcountry.BackColor = System.Drawing.SystemColors.Control
        Me.lblcountry.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcountry.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcountry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcountry.Location = New System.Drawing.Point(8, 224)
        Me.lblcountry.Name = "lblcountry"
        Me.lblcountry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcountry.Size = New System.Drawing.Size(46, 16)
        Me.lblcountry.TabIndex = 55
        Me.lblcountry.Text = "C&ountry:"
        '
        'lblpostal
        '
        Me.lblpostal.AutoSize = True
        Me.lblpostal.BackColor = System.Drawing.SystemColors.Control
        Me.lblpostal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpostal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpostal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpostal.Location = New System.Drawing.Point(8, 200)
        Me.lblpostal.Name = "lblpostal"
        Me.lblpostal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpostal.Size = New System.Drawing.Size(35, 16)
        Me.lblpostal.TabIndex = 54
        Me.lblpostal.Text = "&Postal"
        '
        'lblstate
        '
        Me.lblstate.AutoSize = True
        Me.lblstate.BackColor = System.Drawing.SystemColors.Control
        Me.lblstate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblstate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblstate.Location = New System.Drawing.Point(8, 176)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblstate.Size = New System.Drawing.Size(33, 16)
        Me.lblstate.TabIndex = 53
        Me.lblstate.Text = "&State:"
        '
        'lblcity
        '
        Me.lblcity.AutoSize = True
        Me.lblcity.BackColor = System.Drawing.SystemColors.Control
        Me.lblcity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcity.Location = New System.Drawing.Point(8, 152)
        Me.lblcity.Name = "lblcity"
        Me.lblcity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcity.Size = New System.Drawing.Size(23, 16)
        Me.lblcity.TabIndex = 52
        Me.lblcity.Text = "&City"
        '
        'lblcategories
        '
        Me.lblcategories.AutoSize = True
        Me.lblcategories.BackColor = System.Drawing.SystemColors.Control
        Me.lblcategories.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcategories.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcategories.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcategories.Location = New System.Drawing.Point(8, 248)
        Me.lblcategories.Name = "lblcategories"
        Me.lblcategories.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcategories.Size = New System.Drawing.Size(60, 16)
        Me.lblcategories.TabIndex = 51
        Me.lblcategories.Text = "Categories:"
        '
        'lbltitle
        '
        Me.lbltitle.AutoSize = True
        Me.lbltitle.BackColor = System.Drawing.SystemColors.Control
        Me.lbltitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltitle.Location = New System.Drawing.Point(8, 56)
        Me.lbltitle.Name = "lbltitle"
        Me.lbltitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltitle.Size = New System.Drawing.Size(28, 16)
        Me.lbltitle.TabIndex = 50
        Me.lbltitle.Text = "T&itle:"
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.BackColor = System.Drawing.SystemColors.Control
        Me.lbladdress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbladdress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladdress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbladdress.Location = New System.Drawing.Point(8, 112)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbladdress.Size = New System.Drawing.Size(47, 16)
        Me.lbladdress.TabIndex = 49
        Me.lbladdress.Text = "&Address:"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuCard})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile_New, Me.mnuFile_Open, Me.mnuFile_Seperator, Me.mnuFile_Exit})
        Me.mnuFile.Text = "&File"
        '
        'mnuFile_New
        '
        Me.mnuFile_New.Index = 0
        Me.mnuFile_New.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.mnuFile_New.Text = "&New"
        '
        'mnuFile_Open
        '
        Me.mnuFile_Open.Index = 1
        Me.mnuFile_Open.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuFile_Open.Text = "&Open"
        '
        'mnuFile_Seperator
        '
        Me.mnuFile_Seperator.Index = 2
        Me.mnuFile_Seperator.Text = "-"
        '
        'mnuFile_Exit
        '
        Me.mnuFile_Exit.Index = 3
        Me.mnuFile_Exit.Shortcut = System.Windows.Forms.Shortcut.CtrlQ
        Me.mnuFile_Exit.Text = "E&xit"
        '
        'mnuCard
        '
        Me.mnuCard.Index = 1
        Me.mnuCard.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCard_AddNew, Me.mnuCard_Delete, Me.mnuCard_Save})
        Me.mnuCard.Text = "&Card"
        '
        'mnuCard_AddNew
        '
        Me.mnuCard_AddNew.Enabled = False
        Me.mnuCard_AddNew.Index = 0
        Me.mnuCard_AddNew.Text = "&Add New"
        '
        'mnuCard_Delete
        '
        Me.mnuCard_Delete.Enabled = False
        Me.mnuCard_Delete.Index = 1
        Me.mnuCard_Delete.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.mnuCard_Delete.Text = "&Delete"
        '
        'mnuCard_Save
        '
        Me.mnuCard_Save.Enabled = False
        Me.mnuCard_Save.Index = 2
        Me.mnuCard_Save.Text = "&Save"
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(608, 326)
        Me.Controls.Add(Me.cmdMoveFirst)
        Me.Controls.Add(Me._txtField_4)
        Me.Controls.Add(Me._txtField_10)
        Me.Controls.Add(Me._txtField_6)
        Me.Controls.Add(Me._txtField_9)
        Me.Controls.Add(Me._txtField_8)
        Me.Controls.Add(Me._txtField_7)
        Me.Controls.Add(Me._txtField_11)
        Me.Controls.Add(Me._txtField_3)
        Me.Controls.Add(Me._txtField_5)
        Me.Controls.Add(Me._txtField_2)
        Me.Controls.Add(Me._txtField_1)
        Me.Controls.Add(Me._txtField_0)
        Me.Controls.Add(Me.lblcompany)
        Me.Controls.Add(Me.lblcountry)
        Me.Controls.Add(Me.lblpostal)
        Me.Controls.Add(Me.lblstate)
        Me.Controls.Add(Me.lblcity)
        Me.Controls.Add(Me.lblcategories)
        Me.Controls.Add(Me.lbltitle)
        Me.Controls.Add(Me.lbladdress)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdMoveLast)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdAddNew)
        Me.Controls.Add(Me.frameMenu)
        Me.Controls.Add(Me.frameName)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblCounter)
        Me.Controls.Add(Me.lineDivider)
        Me.Controls.Add(Me.SSTab1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(101, 120)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SDK Database Access Demo"
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me.frameName.ResumeLayout(False)
        CType(Me.txtField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
