' Routes menu and button events on the card form to routines in Main_Program, and keeps one shared
' default instance of the form. Each menu Popup handler forwards to its Click handler. The Card
' and Exit menu items then forward to the matching command button handler, so a menu item and its
' button run the same code. Delete asks for confirmation before calling Main_Program. Editing a
' text field enables both Save controls unless Main_Program.flgInhibitChange is set. DefInstance
' creates a form on demand whenever none is stored or the stored one is disposed, and raises
' m_InitializingDefInstance so the constructor records the new form as the default.
Partial Friend Class MainForm

    Public Sub New()
        MyBase.New()
        ' A new form becomes the default only when no default is stored yet, so later instances
        ' leave the existing one in place.
        If m_vb6FormDefInstance Is Nothing Then
            ' This flag is True only while the DefInstance getter is constructing the form, so
            ' that form is recorded directly.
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
    Private Shared m_vb6FormDefInstance As MainForm
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As MainForm
        Get
            ' A disposed default is replaced, so reading DefInstance after the form has been
            ' closed and disposed yields a fresh, usable form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised only around the New call and cleared right after, so only
                ' this construction takes the direct-assignment branch in the constructor.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MainForm()
                m_InitializingDefInstance = False
            End If
            ' In VB, assigning to the property name sets the value the getter returns.
            DefInstance = m_vb6FormDefInstance
        End Get
        Set
            ' Setting Nothing clears the stored default, so the next Get builds a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Main_Program.InitDisplay()
    End Sub

    Private Sub MainForm_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Main_Program.OnExit runs on every close, whether it comes from the window or from the
        ' Exit menu and button, which end in Me.Close.
        Main_Program.OnExit()
    End Sub

    '*** Menu Event Handlers
    Public Sub mnuFile_New_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFile_New.Popup
        ' Showing this menu's popup runs the same action as clicking it.
        mnuFile_New_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuFile_New_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFile_New.Click
        Main_Program.OnNewFile()
    End Sub

    Public Sub mnuFile_Open_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFile_Open.Popup
        mnuFile_Open_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuFile_Open_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFile_Open.Click
        Main_Program.OnOpenFile()
    End Sub

    Public Sub mnuCard_AddNew_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCard_AddNew.Popup
        mnuCard_AddNew_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuCard_AddNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCard_AddNew.Click
        ' The menu passes the button as sender, so the button handler behaves the same for both
        ' sources.
        cmdAddNew_Click(cmdAddNew, New System.EventArgs())
    End Sub

    Private Sub cmdAddNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddNew.Click
        Main_Program.OnNewCard()
    End Sub

    Public Sub mnuCard_Delete_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCard_Delete.Popup
        mnuCard_Delete_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuCard_Delete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCard_Delete.Click
        cmdDelete_Click(cmdDelete, New System.EventArgs())
    End Sub

    Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
        ' Only a Yes answer deletes; No leaves the card untouched.
        If MsgBox("Are you sure you want to delete this card?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Main_Program.OnDeleteCard()
        End If
    End Sub

    Public Sub mnuCard_Save_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCard_Save.Popup
        mnuCard_Save_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuCard_Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCard_Save.Click
        cmdSave_Click(cmdSave, New System.EventArgs())
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Main_Program.OnSaveCard()
    End Sub

    Private Sub cmdMoveFirst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMoveFirst.Click
        Main_Program.OnGotoFirst()
    End Sub

    Private Sub cmdPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrevious.Click
        Main_Program.OnGotoPrev()
    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        Main_Program.OnGotoNext()
    End Sub

    Private Sub cmdMoveLast_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMoveLast.Click
        Main_Program.OnGotoLast()
    End Sub

    Public Sub mnuFile_Exit_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFile_Exit.Popup
        mnuFile_Exit_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuFile_Exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFile_Exit.Click
        cmdExit_Click(cmdExit, New System.EventArgs())
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub txtField_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtField.TextChanged
        '*** If adding data set change handler will handle it
        If Not Main_Program.flgInhibitChange Then
            ' The menu item and the button are enabled together so both save paths stay in step.
            mnuCard_Save.Enabled = True
            cmdSave.Enabled = True
        End If
    End Sub
End Class
