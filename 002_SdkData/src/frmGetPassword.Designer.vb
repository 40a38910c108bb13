Option Strict Off
Option Explicit On

Partial Class frmGetPassword
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGetPassword))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ToolTip1.Active = True
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.lblEnterPassword = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Login"
        Me.ClientSize = New System.Drawing.Size(303, 88)
        Me.Location = New System.Drawing.Point(189, 232)
        Me.ControlBox = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmGetPassword"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.Size = New System.Drawing.Size(65, 22)
        Me.cmdCancel.Location = New System.Drawing.Point(224, 56)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.CausesValidation = True
        Me.cmdCancel.Enabled = True
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.TabStop = True
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdOK.Text = "OK"
        Me.AcceptButton = Me.cmdOK
        Me.cmdOK.Size = New System.Drawing.Size(65, 22)
        Me.cmdOK.Location = New System.Drawing.Point(152, 56)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.CausesValidation = True
        Me.cmdOK.Enabled = True
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.TabStop = True
        Me.cmdOK.Name = "cmdOK"
        Me.txtPassword.AutoSize = False
        Me.txtPassword.Size = New System.Drawing.Size(241, 20)
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPassword.Location = New System.Drawing.Point(48, 32)
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPassword.CausesValidation = True
        Me.txtPassword.Enabled = True
        Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPassword.HideSelection = True
        Me.txtPassword.ReadOnly = False
        Me.txtPassword.MaxLength = 0
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.Multiline = False
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPassword.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPassword.TabStop = True
        Me.txtPassword.Visible = True
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPassword.Name = "txtPassword"
        Me.lblEnterPassword.Text = "Enter the password for <filename>"
        Me.lblEnterPassword.Size = New System.Drawing.Size(241, 17)
        Me.lblEnterPassword.Location = New System.Drawing.Point(48, 8)
        Me.lblEnterPassword.TabIndex = 0
        Me.lblEnterPassword.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterPassword.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEnterPassword.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterPassword.Enabled = True
        Me.lblEnterPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterPassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterPassword.UseMnemonic = True
        Me.lblEnterPassword.Visible = True
        Me.lblEnterPassword.AutoSize = False
        Me.lblEnterPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblEnterPassword.Name = "lblEnterPassword"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.Location = New System.Drawing.Point(8, 8)
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.Enabled = True
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Visible = True
        Me.Image1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Image1.Name = "Image1"
        Me.Controls.Add(cmdCancel)
        Me.Controls.Add(cmdOK)
        Me.Controls.Add(txtPassword)
        Me.Controls.Add(lblEnterPassword)
        Me.Controls.Add(Image1)
    End Sub
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Public WithEvents lblEnterPassword As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents cmdOK As System.Windows.Forms.Button
#End Region
End Class
