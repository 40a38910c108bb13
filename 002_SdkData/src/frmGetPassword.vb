' Shows a modal prompt for a file's password and returns it through a ByRef argument. Run builds
' the prompt from the bare file name via SplitPath, shows the form, and copies txtPassword back
' only when OK was pressed. OK stays disabled while the text box is empty. DefInstance lazily
' creates a shared default form, and the constructor adopts itself as that instance while
' DefInstance is building it or when this class is the assembly's entry point.
Option Strict Off
Option Explicit On 
Imports System.Windows.Forms

Friend Class frmGetPassword
    Inherits SdkData.GetPasswordForm

    Private Shared m_vb6FormDefInstance As frmGetPassword
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Written by the button handlers and read by Run after ShowDialog returns.
    ''' </summary>
    Dim Canceled As Boolean

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Any exception here, such as EntryPoint being Nothing in a library assembly,
                    ' is swallowed and leaves no default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As frmGetPassword
        Get
            ' A disposed form cannot be shown again, so it is replaced with a new one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Makes the constructor store the form being built as the default instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmGetPassword()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmGetPassword)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub frmGetPassword_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        txtPassword.Text = ""
        cmdOK.Enabled = False
    End Sub

    Private Sub txtPassword_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPassword.TextChanged
        If txtPassword.Text <> "" Then
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Canceled = False
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Canceled = True
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Public Overrides Function Run(ByRef filename As String, ByRef password As String) As Boolean
        Dim drive As String
        Dim directory As String
        Dim basename As String
        Dim extension As String

        drive = Nothing : directory = Nothing : basename = Nothing : extension = Nothing

        ' SplitPath fails only for an empty path, so the fallback then shows an empty name.
        If SplitPath(filename, drive, directory, basename, extension) = False Then
            basename = filename
        End If

        lblEnterPassword.Text = "Enter the password for " & basename

        ' Both buttons set DialogResult, which ends the modal loop but keeps the form and
        ' txtPassword readable below. Only OK clears Canceled, so the close box cancels too.
        Canceled = True
        Me.ShowDialog()

        If Canceled = False Then
            password = txtPassword.Text
        End If

        Run = Not Canceled
    End Function


    ''' <summary>
    ''' Example "C:\data\report.v1.txt" gives drive "C:", directory "\data\", basename "report.v1"
    ''' and extension ".txt"; the basename keeps every dot but the last.
    ''' </summary>
    Function SplitPath(ByRef path As String, ByRef drive As String, ByRef directory As String, _
                       ByRef basename As String, ByRef extension As String) As Boolean
        Dim leftover As String
        Dim location As Short

        If path = "" Then
            SplitPath = False
        Else
            leftover = path

            directory = ""
            location = InStr(leftover, "\")

            ' A nonzero Short counts as True, so the loop runs while a backslash remains; the
            ' directory keeps its trailing backslash.
            Do While location
                directory = directory & Strings.Left(leftover, location)
                leftover = Mid(leftover, location + 1)
                location = InStr(leftover, "\")
                If location = 0 Then Exit Do
            Loop

            ' The colon is sought only in the directory part, so "C:file.txt" with no backslash
            ' gets drive "" and basename "C:file".
            location = InStr(directory, ":")
            If location Then
                drive = Strings.Left(directory, location)
                directory = Mid(directory, location + 1)
            Else
                drive = ""
            End If

            basename = ""
            extension = ""
            location = InStr(leftover, ".")

            If location Then
                Do While location
                    basename = basename & Strings.Left(leftover, location)
                    leftover = Mid(leftover, location + 1)
                    location = InStr(leftover, ".")
                    If location = 0 Then Exit Do
                Loop

                extension = leftover
                ' Drops the trailing dot that the loop appended; for ".profile" the basename
                ' becomes "" and the extension ".profile".
                basename = Strings.Left(basename, Len(basename) - 1)
                extension = "." & extension
            Else
                ' With no dot the extension stays "".
                basename = leftover
            End If
            SplitPath = True
        End If
    End Function
End Class
