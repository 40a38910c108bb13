' An About box that reads the API version when it loads and closes when OK is clicked. A shared
' default instance is created on demand by DefInstance. The constructor stores itself as that
' instance when DefInstance is building it, or when this form's type declares the program's entry
' point.
Option Strict Off
Option Explicit On
Friend Class AboutDialog
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        ' An existing default instance is never replaced here, so only the first qualifying
        ' construction takes the slot.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the entry-point lookup is swallowed, leaving the default slot
                ' empty.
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
#End Region 
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As AboutDialog
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As AboutDialog
		Get
			' A missing or disposed instance is rebuilt on access.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' Raising this flag lets the constructor claim the slot itself.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New AboutDialog()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As AboutDialog)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
    Private Sub AboutDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim major As Integer
        Dim minor As Integer
        Dim apiStatus As Integer
        ' Only CRTK_OK counts as success; any other value shows "<not available>". Major 8
        ' and minor 1 display as "API Version 8.1".
        apiStatus = CRTK_GetVersion(major, minor)
        If apiStatus = CRTK_OK Then
            Me.lblAPIVersion.Text = "API Version " & major & "." & minor
        Else
            Me.lblAPIVersion.Text = "<not available>"
        End If
    End Sub
	
    ''' <summary>
    ''' Closing may dispose the form, so the next DefInstance access would build a new one.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Me.Close()
	End Sub
End Class
