Option Strict Off
Option Explicit On
Partial Friend Class AboutDialog
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AboutDialog))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.picIcon = New System.Windows.Forms.PictureBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.lblContactAddrLine1 = New System.Windows.Forms.Label
        Me.lblContactWebSite = New System.Windows.Forms.Label
        Me.lblContactEmail = New System.Windows.Forms.Label
        Me.lblContactFax = New System.Windows.Forms.Label
        Me.lblContactPhone = New System.Windows.Forms.Label
        Me.lblContactAddrLine3 = New System.Windows.Forms.Label
        Me.lblContactAddLine2 = New System.Windows.Forms.Label
        Me.lblContactCompany = New System.Windows.Forms.Label
        Me.lblAllRightsReserved = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.llbTitle = New System.Windows.Forms.Label
        Me.lblForInformationContact = New System.Windows.Forms.Label
        Me.lblAPIVersion = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'picIcon
        '
        Me.picIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picIcon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.picIcon.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picIcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picIcon.Image = CType(resources.GetObject("picIcon.Image"), System.Drawing.Image)
        Me.picIcon.Location = New System.Drawing.Point(16, 16)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIcon.TabIndex = 1
        Me.picIcon.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(279, 168)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(84, 23)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Tag = "OK"
        Me.cmdOK.Text = "OK"
        '
        'lblContactAddrLine1
        '
        Me.lblContactAddrLine1.AutoSize = True
        Me.lblContactAddrLine1.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactAddrLine1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactAddrLine1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactAddrLine1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactAddrLine1.Location = New System.Drawing.Point(72, 112)
        Me.lblContactAddrLine1.Name = "lblContactAddrLine1"
        Me.lblContactAddrLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactAddrLine1.Size = New System.Drawing.Size(48, 16)
        Me.lblContactAddrLine1.TabIndex = 14
        Me.lblContactAddrLine1.Text = "Suite 200"
        '
        'lblContactWebSite
        '
        Me.lblContactWebSite.AutoSize = True
        Me.lblContactWebSite.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactWebSite.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactWebSite.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactWebSite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactWebSite.Location = New System.Drawing.Point(214, 144)
        Me.lblContactWebSite.Name = "lblContactWebSite"
        Me.lblContactWebSite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactWebSite.Size = New System.Drawing.Size(148, 16)
        Me.lblContactWebSite.TabIndex = 13
        Me.lblContactWebSite.Text = "Web site: www.vendor.example"
        Me.lblContactWebSite.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblContactEmail
        '
        Me.lblContactEmail.AutoSize = True
        Me.lblContactEmail.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactEmail.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactEmail.Location = New System.Drawing.Point(184, 128)
        Me.lblContactEmail.Name = "lblContactEmail"
        Me.lblContactEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactEmail.Size = New System.Drawing.Size(162, 16)
        Me.lblContactEmail.TabIndex = 12
        Me.lblContactEmail.Text = "Email: development@vendor.example"
        Me.lblContactEmail.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblContactFax
        '
        Me.lblContactFax.AutoSize = True
        Me.lblContactFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactFax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactFax.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactFax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactFax.Location = New System.Drawing.Point(259, 112)
        Me.lblContactFax.Name = "lblContactFax"
        Me.lblContactFax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactFax.Size = New System.Drawing.Size(104, 16)
        Me.lblContactFax.TabIndex = 11
        Me.lblContactFax.Text = "Fax: (555) 010-0199"
        Me.lblContactFax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblContactPhone
        '
        Me.lblContactPhone.AutoSize = True
        Me.lblContactPhone.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactPhone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactPhone.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactPhone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactPhone.Location = New System.Drawing.Point(263, 96)
        Me.lblContactPhone.Name = "lblContactPhone"
        Me.lblContactPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactPhone.Size = New System.Drawing.Size(101, 16)
        Me.lblContactPhone.TabIndex = 10
        Me.lblContactPhone.Text = "Tel: (555) 010-0100"
        Me.lblContactPhone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblContactAddrLine3
        '
        Me.lblContactAddrLine3.AutoSize = True
        Me.lblContactAddrLine3.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactAddrLine3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactAddrLine3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactAddrLine3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactAddrLine3.Location = New System.Drawing.Point(72, 144)
        Me.lblContactAddrLine3.Name = "lblContactAddrLine3"
        Me.lblContactAddrLine3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactAddrLine3.Size = New System.Drawing.Size(114, 16)
        Me.lblContactAddrLine3.TabIndex = 9
        Me.lblContactAddrLine3.Text = "Springfield, ST 00000"
        '
        'lblContactAddLine2
        '
        Me.lblContactAddLine2.AutoSize = True
        Me.lblContactAddLine2.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactAddLine2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactAddLine2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactAddLine2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactAddLine2.Location = New System.Drawing.Point(72, 128)
        Me.lblContactAddLine2.Name = "lblContactAddLine2"
        Me.lblContactAddLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactAddLine2.Size = New System.Drawing.Size(99, 16)
        Me.lblContactAddLine2.TabIndex = 8
        Me.lblContactAddLine2.Text = "100 Example Road"
        '
        'lblContactCompany
        '
        Me.lblContactCompany.AutoSize = True
        Me.lblContactCompany.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactCompany.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactCompany.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactCompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactCompany.Location = New System.Drawing.Point(72, 96)
        Me.lblContactCompany.Name = "lblContactCompany"
        Me.lblContactCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactCompany.Size = New System.Drawing.Size(132, 16)
        Me.lblContactCompany.TabIndex = 7
        Me.lblContactCompany.Text = "ValbeVan"
        '
        'lblAllRightsReserved
        '
        Me.lblAllRightsReserved.AutoSize = True
        Me.lblAllRightsReserved.BackColor = System.Drawing.SystemColors.Control
        Me.lblAllRightsReserved.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAllRightsReserved.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllRightsReserved.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAllRightsReserved.Location = New System.Drawing.Point(72, 48)
        Me.lblAllRightsReserved.Name = "lblAllRightsReserved"
        Me.lblAllRightsReserved.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAllRightsReserved.Size = New System.Drawing.Size(111, 16)
        Me.lblAllRightsReserved.TabIndex = 6
        Me.lblAllRightsReserved.Text = "All Rights Reserved"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.BackColor = System.Drawing.SystemColors.Control
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(72, 32)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCopyright.Size = New System.Drawing.Size(279, 16)
        Me.lblCopyright.TabIndex = 5
        Me.lblCopyright.Text = "Copyright (c) 1997-2007, ValbeVan"
        '
        'llbTitle
        '
        Me.llbTitle.AutoSize = True
        Me.llbTitle.BackColor = System.Drawing.SystemColors.Control
        Me.llbTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.llbTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llbTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.llbTitle.Location = New System.Drawing.Point(72, 16)
        Me.llbTitle.Name = "llbTitle"
        Me.llbTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.llbTitle.Size = New System.Drawing.Size(148, 16)
        Me.llbTitle.TabIndex = 4
        Me.llbTitle.Text = "ValbeVan SDK Version 8.0"
        '
        'lblForInformationContact
        '
        Me.lblForInformationContact.AutoSize = True
        Me.lblForInformationContact.BackColor = System.Drawing.SystemColors.Control
        Me.lblForInformationContact.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblForInformationContact.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForInformationContact.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblForInformationContact.Location = New System.Drawing.Point(72, 72)
        Me.lblForInformationContact.Name = "lblForInformationContact"
        Me.lblForInformationContact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblForInformationContact.Size = New System.Drawing.Size(169, 16)
        Me.lblForInformationContact.TabIndex = 3
        Me.lblForInformationContact.Text = "For more information, contact:"
        '
        'lblAPIVersion
        '
        Me.lblAPIVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblAPIVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAPIVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPIVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAPIVersion.Location = New System.Drawing.Point(72, 174)
        Me.lblAPIVersion.Name = "lblAPIVersion"
        Me.lblAPIVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAPIVersion.Size = New System.Drawing.Size(185, 18)
        Me.lblAPIVersion.TabIndex = 2
        Me.lblAPIVersion.Tag = "Version"
        Me.lblAPIVersion.Text = "API Version:"
        '
        'AboutDialog
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdOK
        Me.ClientSize = New System.Drawing.Size(385, 203)
        Me.Controls.Add(Me.picIcon)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblContactAddrLine1)
        Me.Controls.Add(Me.lblContactWebSite)
        Me.Controls.Add(Me.lblContactEmail)
        Me.Controls.Add(Me.lblContactFax)
        Me.Controls.Add(Me.lblContactPhone)
        Me.Controls.Add(Me.lblContactAddrLine3)
        Me.Controls.Add(Me.lblContactAddLine2)
        Me.Controls.Add(Me.lblContactCompany)
        Me.Controls.Add(Me.lblAllRightsReserved)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.llbTitle)
        Me.Controls.Add(Me.lblForInformationContact)
        Me.Controls.Add(Me.lblAPIVersion)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(2, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutDialog"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "About Project1"
        Me.Text = "About ValbeVan SDK Scanning Demo"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents picIcon As System.Windows.Forms.PictureBox
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents lblContactAddrLine1 As System.Windows.Forms.Label
    Public WithEvents lblContactWebSite As System.Windows.Forms.Label
    Public WithEvents lblContactEmail As System.Windows.Forms.Label
    Public WithEvents lblContactFax As System.Windows.Forms.Label
    Public WithEvents lblContactPhone As System.Windows.Forms.Label
    Public WithEvents lblContactAddrLine3 As System.Windows.Forms.Label
    Public WithEvents lblContactAddLine2 As System.Windows.Forms.Label
    Public WithEvents lblContactCompany As System.Windows.Forms.Label
    Public WithEvents lblAllRightsReserved As System.Windows.Forms.Label
    Public WithEvents lblCopyright As System.Windows.Forms.Label
    Public WithEvents llbTitle As System.Windows.Forms.Label
    Public WithEvents lblForInformationContact As System.Windows.Forms.Label
    Public WithEvents lblAPIVersion As System.Windows.Forms.Label
#End Region
End Class
