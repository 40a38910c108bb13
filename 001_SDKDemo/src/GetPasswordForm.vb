''' <summary>
''' Abstract Windows Forms base whose subclasses implement Run to fill a filename and password by
''' reference and return a Boolean.
''' </summary>
Public MustInherit Class GetPasswordForm
    Inherits System.Windows.Forms.Form

    Public MustOverride Function Run(ByRef filename As String, ByRef password As String) As Boolean

End Class
