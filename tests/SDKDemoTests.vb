' The forms share module state and the scanner's parameters, so no test runs beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The constructor empties Model, Color Mode and Calibrated because the scanner's parameters live
''' in module memory for the whole process, so one test's OK or Calibrate would otherwise reach the
''' next; GetScannerParam reads an emptied parameter just as it reads an unset one, as "". Serial
''' Number and Firmware Version keep their values.
''' </summary>
Public Class SDKDemoTests
    Implements IDisposable

    Public Sub New()
        For Each name As String In {"Model", "Color Mode", "Calibrated"}
            SetScannerParam(name, "")
        Next
    End Sub

    ''' <summary>
    ''' Clearing CRTK_CARD makes CheckForCard report an empty feeder again, and closing the setup
    ''' dialog's default instance stops a dialog that OpenSetup left shown from lingering into the
    ''' next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("CRTK_CARD", Nothing)
        CustomDialog.DefInstance.Close()
    End Sub

    ' Opens the setup dialog as the menu does, but not modally.
    Private Function OpenSetup() As CustomDialog
        ' Show returns at once, so the test can set controls and press buttons itself; the menu's
        ' ShowDialog would block until the dialog closed.
        Dim dialog As CustomDialog = CustomDialog.DefInstance
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub MainWindowMenuOpensBothDialogs()
        Dim window As Form = SDKDemoMain.CreateMainWindow()
        Dim major, minor As Integer
        Dim version As String = Nothing
        Dim setupShown As Boolean
        Dim about As AboutDialog = AboutDialog.DefInstance
        ' These Shown handlers run inside each dialog's modal ShowDialog; reading the label and
        ' then closing ends that modal call, which lets PerformClick return.
        AddHandler about.Shown, Sub()
                                    version = about.lblAPIVersion.Text
                                    about.Close()
                                End Sub
        Dim setup As CustomDialog = CustomDialog.DefInstance
        AddHandler setup.Shown, Sub()
                                    setupShown = True
                                    setup.Close()
                                End Sub

        ' The indexes follow the order in which CreateMainWindow adds the menus: 0 is Scanner, 1
        ' is Help, so About is clicked first and Custom Setup second.
        window.Menu.MenuItems(1).MenuItems(0).PerformClick()
        window.Menu.MenuItems(0).MenuItems(0).PerformClick()

        Assert.Equal("CardScan SDK Demo", window.Text)
        ' CRTK_GetVersion returns CRTK_OK, which is 1, and fills in 1 and 0, so the About label is
        ' expected to read "API Version 1.0".
        Assert.Equal(1, CRTK_GetVersion(major, minor))
        Assert.Equal("API Version " & major & "." & minor, version)
        Assert.True(setupShown)
    End Sub

    <Fact>
    Public Sub SetupOpensWithNoModelUntilOneIsChosen()
        Dim dialog As CustomDialog = OpenSetup()
        Assert.Equal(-1, dialog.cmbScanners.SelectedIndex)
        Assert.False(dialog.cmdOK.Enabled)

        dialog.cmbScanners.SelectedIndex = 0
        Assert.True(dialog.cmdOK.Enabled)
        Assert.True(dialog.optColor.Enabled)
        dialog.optColor.Checked = True
        ' Cancel must write nothing, so Color Mode stays at the "" the constructor set.
        dialog.cmdCancel.PerformClick()

        Assert.Equal("", GetScannerParam("Color Mode"))
    End Sub

    <Fact>
    Public Sub OKWritesModelAndColorModeAndSetupShowsThemAgain()
        Dim dialog As CustomDialog = OpenSetup()
        dialog.cmbScanners.SelectedIndex = 1
        dialog.optColor.Checked = True
        dialog.cmdOK.PerformClick()

        Assert.Equal("CardScan 700c", GetScannerParam("Model"))
        Assert.Equal("COLOR", GetScannerParam("Color Mode"))
        ' The dialog is opened again to check that it reads Model and Color Mode back from the
        ' parameters that OK wrote.
        dialog = OpenSetup()
        Assert.Equal(1, dialog.cmbScanners.SelectedIndex)
        Assert.True(dialog.optColor.Checked)
        Assert.True(dialog.cmdOK.Enabled)
    End Sub

    <Fact>
    Public Sub ModelsWithoutColourScanInMonochrome()
        SetScannerParam("Color Mode", "COLOR")
        Dim dialog As CustomDialog = OpenSetup()
        ' Index 5 is a model without colour: even though COLOR was stored beforehand, the dialog
        ' is expected to force Monochrome and OK to write MONOCHROME.
        dialog.cmbScanners.SelectedIndex = 5
        Assert.False(dialog.grpColor.Enabled)
        Assert.True(dialog.optMonochrome.Checked)
        dialog.cmdOK.PerformClick()
        Assert.Equal("MONOCHROME", GetScannerParam("Color Mode"))

        ' A model with no capabilities at all writes no colour mode.
        SetScannerParam("Color Mode", "COLOR")
        dialog = OpenSetup()
        dialog.cmbScanners.SelectedIndex = 2
        Assert.False(dialog.optColor.Enabled)
        dialog.cmdOK.PerformClick()
        Assert.Equal("CardScan 60", GetScannerParam("Model"))
        Assert.Equal("COLOR", GetScannerParam("Color Mode"))
    End Sub

    ''' <summary>
    ''' "1" shows as checked, "0" as unchecked and an unset value as indeterminate; a Model is set
    ''' first so that the dialog opens with a model chosen.
    ''' </summary>
    <Theory>
    <InlineData("1", CheckState.Checked)>
    <InlineData("0", CheckState.Unchecked)>
    <InlineData("", CheckState.Indeterminate)>
    Public Sub CalibratedBoxFollowsTheScanner(ByVal calibrated As String, ByVal shown As CheckState)
        SetScannerParam("Model", "CardScan 600c")
        SetScannerParam("Calibrated", calibrated)
        Assert.Equal(shown, OpenSetup().chkCalibrated.CheckState)
    End Sub

    <Fact>
    Public Sub CalibrateWithACardInTheFeederCalibrates()
        ' With CRTK_CARD at "1", CheckForCard finds a card, and CalibrateScanner then sets
        ' Calibrated to "1", which the box should reflect.
        Environment.SetEnvironmentVariable("CRTK_CARD", "1")
        SetScannerParam("Calibrated", "0")
        Dim dialog As CustomDialog = OpenSetup()
        dialog.cmbScanners.SelectedIndex = 3
        Assert.Equal(CheckState.Unchecked, dialog.chkCalibrated.CheckState)

        dialog.cmdCalibrate.PerformClick()

        Assert.Equal(CheckState.Checked, dialog.chkCalibrated.CheckState)
        Assert.Equal("CardScan 600cx", GetScannerParam("Model"))
    End Sub

    <Fact>
    Public Sub RetrieveShowsDeviceInfoUntilTheModelChanges()
        Dim dialog As CustomDialog = OpenSetup()
        dialog.cmbScanners.SelectedIndex = 0
        ' Retrieve copies the Serial Number and Firmware Version parameters, the latter being
        ' "1.0", into the labels; choosing another model must blank them again.
        dialog.cmdRetrieve.PerformClick()
        Assert.Equal(GetScannerParam("Serial Number"), dialog.lblIDValue.Text)
        Assert.Equal(GetScannerParam("Firmware Version"), dialog.lblVersionVal.Text)
        Assert.NotEqual("", dialog.lblIDValue.Text)

        dialog.cmbScanners.SelectedIndex = 4
        Assert.Equal("", dialog.lblIDValue.Text)
        Assert.Equal("", dialog.lblVersionVal.Text)
    End Sub
End Class
