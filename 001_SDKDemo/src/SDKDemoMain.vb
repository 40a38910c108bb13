'The program's start: a plain main window whose menu opens the two dialogs
Module SDKDemoMain
    <STAThread()>
    Public Sub Main()
        ' If the library fails to initialise, no window is shown and the program ends.
        If CRTK_Init() <> CRTK_OK Then Exit Sub
        Application.Run(CreateMainWindow())
        CRTK_Term()
    End Sub

    Public Function CreateMainWindow() As Form
        Dim window As New Form With {.Text = "CardScan SDK Demo", .Menu = New MainMenu()}
        window.Menu.MenuItems.Add("&Scanner").MenuItems.Add("&Custom Setup...", Sub() CustomDialog.DefInstance.ShowDialog())
        window.Menu.MenuItems.Add("&Help").MenuItems.Add("&About...", Sub() AboutDialog.DefInstance.ShowDialog())
        Return window
    End Function
End Module
