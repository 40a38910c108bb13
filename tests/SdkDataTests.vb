''' <summary>
''' Drives the card-database window end to end: each test gets its own temporary folder, a started
''' library and a freshly shown MainForm assigned to Main_Program.frmMain, which the module's
''' database calls read. CardFile writes .cdb XML straight into the tables that CRTK_OpenDatabase
''' reads, and Open loads such a file through OpenDatabase and InitDisplay, as File &gt; Open does.
''' Tests then press the form's buttons, or call the module's handlers, and check the counter label,
''' the field boxes, the image and hRTKDB. PasswordAnswers takes the prompt's place with a queue of
''' answers, while one test drives the real password dialog instead.
''' </summary>
Public Class SdkDataTests
    Implements IDisposable

    ''' <summary>
    ''' A random subfolder keeps each test's files apart; Dispose deletes it together with
    ''' everything written inside it.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    ' Answers the password prompt from its list, then cancels it.
    Private Class PasswordAnswers
        Inherits SdkData.GetPasswordForm

        Public ReadOnly Answers As New Queue(Of String)
        Public Asked As Integer

        ''' <summary>
        ''' Each call counts as one prompt. A False return makes OpenDatabase give up and return
        ''' False, and the answer written to the ByRef password becomes the password that
        ''' OpenDatabase tries next. With answers "guess" and "secret", the file is first tried with
        ''' "" and gets CRTK_PASSWORD, then "guess" gets CRTK_PASSWORD and "secret" gets CRTK_OK, so
        ''' Asked ends at 2.
        ''' </summary>
        Public Overrides Function Run(ByRef filename As String, ByRef password As String) As Boolean
            Asked += 1
            If Answers.Count = 0 Then Return False
            password = Answers.Dequeue()
            Return True
        End Function
    End Class

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        ' CRTK_Init returns CRTK_OK, so this checks that InitLibrary compares against it
        ' correctly.
        Assert.True(Main_Program.InitLibrary())
        ' A new form for each test means no earlier state, such as an enabled Save button that
        ' QuerySaveChanges would act on, carries over from another test.
        Main_Program.frmMain = New MainForm()
        Main_Program.frmMain.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The Exit test leaves the form already disposed, so it is closed only when it is still
        ' alive.
        If Not Main_Program.frmMain.IsDisposed Then Main_Program.frmMain.Close()
        IO.Directory.Delete(folder, True)
    End Sub

    ' A database file in the form the README gives: a card for each first name, with an email
    ' address; the first card also has an image.
    Private Function CardFile(ByVal password As String, ParamArray firstNames() As String) As String
        ' A real 4×4 PNG gives GetCardImage bytes that Image.FromStream can decode.
        Dim png As New IO.MemoryStream()
        Using image As New Drawing.Bitmap(4, 4)
            image.Save(png, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' IDs run from 1 to n, so NextID is n+1, the ID that CRTK_CreateCard hands out next. An
        ' empty Password element reads as "", which means no password is asked for. For example,
        ' CardFile("", "Ann", "Ben") writes NextID 3 and cards 1 and 2, with the image on card 1
        ' only.
        Dim xml As String = "<CardDatabase><Settings><Password>" & password & "</Password><NextID>" & firstNames.Length + 1 & "</NextID></Settings>"
        For id As Integer = 1 To firstNames.Length
            ' The element names match the tables and columns that NewCardSet defines, which is
            ' what lets ReadXml with IgnoreSchema fill them; the Image column is a byte array,
            ' written here in base64.
            xml &= "<Card><ID>" & id & "</ID>" & If(id = 1, "<Image>" & Convert.ToBase64String(png.ToArray()) & "</Image>", "") & "</Card>" &
                "<Field><CardID>" & id & "</CardID><Name>First Name</Name><Value>" & firstNames(id - 1) & "</Value></Field>" &
                "<Field><CardID>" & id & "</CardID><Name>Email 3</Name><Value>" & firstNames(id - 1) & "@example.com</Value></Field>"
        Next
        ' A random name means that two files made in one test, as in the password test, don't
        ' overwrite each other.
        Dim file As String = IO.Path.Combine(folder, IO.Path.GetRandomFileName() & ".cdb")
        IO.File.WriteAllText(file, xml & "</CardDatabase>")
        Return file
    End Function

    ' Opens the file as File > Open does once its dialog has named it.
    Private Function Open(ByVal file As String, ParamArray passwords() As String) As PasswordAnswers
        Dim prompt As New PasswordAnswers()
        For Each password As String In passwords
            prompt.Answers.Enqueue(password)
        Next
        ' Starting with "" makes a protected file always reach the prompt. The result is not
        ' checked here; tests look at hRTKDB and the counter instead, and InitDisplay redraws the
        ' form in either case.
        Main_Program.OpenDatabase(file, "", prompt)
        Main_Program.InitDisplay()
        Return prompt
    End Function

    ' The text box whose Tag names the card field.
    Private Function Field(ByVal name As String) As TextBox
        ' txtField's items are keyed by Short index, so this walks 0 to Count-1 and relies on the
        ' indexes being consecutive from 0.
        For i As Short = 0 To Main_Program.frmMain.txtField.Count - 1
            If Main_Program.frmMain.txtField(i).Tag = name Then Return Main_Program.frmMain.txtField(i)
        Next
        ' A misspelt field name fails the test at once, rather than returning Nothing and failing
        ' further on.
        Throw New ArgumentException(name)
    End Function

    Private ReadOnly Property Counter() As String
        Get
            Return Main_Program.frmMain.lblCounter.Text
        End Get
    End Property

    <Fact>
    Public Sub StartsWithNoDatabaseAndGreyedFields()
        ' No file has been opened yet, so the handle still holds 0, the value that means no
        ' database is open.
        Assert.Equal(0, Main_Program.hRTKDB)
        Assert.Equal(" 0 of  0", Counter)
        Assert.False(Main_Program.frmMain.cmdAddNew.Enabled)
        Assert.False(Field("First Name").Enabled)
        Assert.Equal(Drawing.SystemColors.Control, Field("First Name").BackColor)
    End Sub

    <Fact>
    Public Sub NewDatabaseShowsOneBlankCard()
        ' A new database has NextID 1 and no cards, so OnNewCard adds card 1 at offset 0, giving "
        ' 1 of  1".
        Assert.True(Main_Program.CreateDatabase(IO.Path.Combine(folder, "new.cdb")))
        Main_Program.OnNewCard()
        Main_Program.InitDisplay()

        Assert.Equal(" 1 of  1", Counter)
        Assert.True(Main_Program.frmMain.cmdAddNew.Enabled)
        Assert.True(Field("Company").Enabled)
        Assert.Equal("", Field("Company").Text)
    End Sub

    <Fact>
    Public Sub OpenShowsEachCardsFieldsAndImage()
        Open(CardFile("", "Ann", "Ben"))
        Assert.Equal(" 1 of  2", Counter)
        Assert.Equal("Ann", Field("First Name").Text)
        Assert.Equal("Ann@example.com", Field("Email 3").Text)
        ' Card 1 has image bytes, so its image and tab 2 are shown; card 2 has none, so
        ' GetCardImage sets the image to Nothing and the tab turns off.
        Assert.NotNull(Main_Program.frmMain.imageCard.Image)
        Assert.True(Main_Program.frmMain.SSTab1.TabPages(2).Enabled)
        ' Filling the boxes when a card is shown must not count as an edit.
        Assert.False(Main_Program.frmMain.cmdSave.Enabled)

        Main_Program.frmMain.cmdNext.PerformClick()
        Assert.Equal("Ben", Field("First Name").Text)
        Assert.Null(Main_Program.frmMain.imageCard.Image)
        Assert.False(Main_Program.frmMain.SSTab1.TabPages(2).Enabled)
    End Sub

    <Fact>
    Public Sub ButtonsBrowseTheCards()
        Open(CardFile("", "Ann", "Ben", "Cy"))
        With Main_Program.frmMain
            ' On the first card, First and Previous are expected off, and on the last card, Next
            ' and Last.
            Assert.False(.cmdMoveFirst.Enabled Or .cmdPrevious.Enabled)
            .cmdNext.PerformClick()
            Assert.Equal(" 2 of  3", Counter)
            Assert.True(.cmdMoveFirst.Enabled And .cmdPrevious.Enabled And .cmdNext.Enabled And .cmdMoveLast.Enabled)
            .cmdMoveLast.PerformClick()
            Assert.Equal("Cy", Field("First Name").Text)
            Assert.False(.cmdNext.Enabled Or .cmdMoveLast.Enabled)
            .cmdPrevious.PerformClick()
            Assert.Equal(" 2 of  3", Counter)
            .cmdMoveFirst.PerformClick()
            Assert.Equal(" 1 of  3", Counter)
        End With
    End Sub

    <Fact>
    Public Sub EditTurnsSaveOnAndSaveWritesTheCard()
        Dim file As String = CardFile("", "Ann")
        Open(file)
        ' Typing turns Save on. Outside an update, Changed writes the XML at once, so closing and
        ' reopening the file proves that the card was really saved.
        Field("Notes").Text = "Met at the fair"
        Assert.True(Main_Program.frmMain.cmdSave.Enabled)
        Assert.True(Main_Program.frmMain.mnuCard_Save.Enabled)

        Main_Program.frmMain.cmdSave.PerformClick()
        Assert.False(Main_Program.frmMain.cmdSave.Enabled)

        Main_Program.CloseDatabase()
        Open(file)
        Assert.Equal("Met at the fair", Field("Notes").Text)
        Assert.Equal("Ann", Field("First Name").Text)
    End Sub

    <Fact>
    Public Sub AddNewShowsANewBlankCard()
        Open(CardFile("", "Ann", "Ben"))
        ' The new card gets ID 3 and is appended at offset 2, the end of the Card rows.
        Main_Program.frmMain.cmdAddNew.PerformClick()
        Assert.Equal(" 3 of  3", Counter)
        Assert.Equal("", Field("First Name").Text)
    End Sub

    <Fact>
    Public Sub DeleteShowsTheCardNowAtThatPosition()
        Open(CardFile("", "Ann", "Ben", "Cy"))
        Main_Program.frmMain.cmdNext.PerformClick()
        ' Deleting Ben at offset 1 makes RemoveAt shift Cy down into offset 1, so the same
        ' position now shows Cy.
        Main_Program.OnDeleteCard()
        Assert.Equal(" 2 of  2", Counter)
        Assert.Equal("Cy", Field("First Name").Text)
    End Sub

    <Fact>
    Public Sub DeletingTheLastCardShowsTheOneBefore()
        Open(CardFile("", "Ann", "Ben"))
        Main_Program.frmMain.cmdMoveLast.PerformClick()
        ' Removing the card at offset 1 leaves only offset 0, so the display falls back to the
        ' card before it; deleting that one too leaves no cards, and the fields grey out.
        Main_Program.OnDeleteCard()
        Assert.Equal(" 1 of  1", Counter)
        Assert.Equal("Ann", Field("First Name").Text)

        Main_Program.OnDeleteCard()
        Assert.Equal(" 0 of  0", Counter)
        Assert.False(Main_Program.frmMain.cmdDelete.Enabled)
        Assert.False(Field("First Name").Enabled)
    End Sub

    <Fact>
    Public Sub ExitClosesTheDatabase()
        Open(CardFile("", "Ann"))
        Assert.NotEqual(0, Main_Program.hRTKDB)
        ' Exit is expected to dispose the form and close the database, which leaves hRTKDB at 0.
        Main_Program.frmMain.cmdExit.PerformClick()
        Assert.True(Main_Program.frmMain.IsDisposed)
        Assert.Equal(0, Main_Program.hRTKDB)
    End Sub

    <Fact>
    Public Sub PasswordDialogAsksAgainUntilThePasswordIsRightOrCancelled()
        Dim file As String = CardFile("secret", "Ann")
        Dim dialog As frmGetPassword = frmGetPassword.DefInstance
        ' Each prompt, once it shows, gets the next answer; Nothing presses Cancel, and the third
        ' is typed, then shut by the close box. The answer is posted, so that the prompt's own
        ' modal loop takes it as it would a click.
        Dim answers As New Queue(Of String)({Nothing, "guess", "secret", "secret"})
        Dim okWhenEmpty As New List(Of Boolean)
        ' VisibleChanged fires both on show and on hide, so hidden calls return early. BeginInvoke
        ' posts the answer into the dialog's own modal loop. The answers run as follows: Nothing
        ' cancels the first open; "guess" is refused, and the third prompt gets "secret" typed but
        ' is shut, which cancels the second open; the last "secret" opens the file.
        Dim answer As EventHandler = Sub()
                                         If Not dialog.Visible Then Return
                                         Dim password As String = answers.Dequeue()
                                         dialog.BeginInvoke(Sub()
                                                                ' OK's state is recorded before anything is typed,
                                                                ' so the final check shows that OK stays off
                                                                ' whenever the box is empty.
                                                                okWhenEmpty.Add(dialog.cmdOK.Enabled)
                                                                If password Is Nothing Then
                                                                    dialog.cmdCancel.PerformClick()
                                                                Else
                                                                    dialog.txtPassword.Text = password
                                                                    If okWhenEmpty.Count = 3 Then
                                                                        dialog.Close()
                                                                    ElseIf dialog.cmdOK.Enabled Then
                                                                        dialog.cmdOK.PerformClick()
                                                                    Else
                                                                        ' Were OK to stay off, Cancel ends the prompt, not a hang.
                                                                        dialog.cmdCancel.PerformClick()
                                                                    End If
                                                                End If
                                                            End Sub)
                                     End Sub
        AddHandler dialog.VisibleChanged, answer
        Try
            ' After the modal prompt ends in Cancel, the main form must be enabled again.
            Assert.False(Main_Program.OpenDatabase(file, "", dialog))
            Assert.True(Main_Program.frmMain.Enabled)
            Assert.False(Main_Program.OpenDatabase(file, "", dialog))
            Assert.True(Main_Program.OpenDatabase(file, "", dialog))
        Finally
            RemoveHandler dialog.VisibleChanged, answer
        End Try

        Assert.Equal({False, False, False, False}, okWhenEmpty)
        ' ChangeExtension with Nothing strips the extension, so the prompt is expected to name the
        ' file without .cdb.
        Assert.Equal("Enter the password for " & IO.Path.ChangeExtension(file, Nothing), dialog.lblEnterPassword.Text)
        Assert.True(Main_Program.frmMain.Enabled)
        Assert.NotEqual(0, Main_Program.hRTKDB)
    End Sub

    <Fact>
    Public Sub PasswordIsAskedForUntilRightOrCancelled()
        ' "guess" fails and "secret" succeeds, which makes two prompts. For the second file, the
        ' prompt gives "guess" and then, with its queue empty, cancels; that is again two prompts,
        ' and the handle stays 0 because CloseDatabase reset it and a failed open never sets it.
        Dim prompt As PasswordAnswers = Open(CardFile("secret", "Ann"), "guess", "secret")
        Assert.Equal(2, prompt.Asked)
        Assert.Equal(" 1 of  1", Counter)

        Main_Program.CloseDatabase()
        prompt = Open(CardFile("secret", "Ann"), "guess")
        Assert.Equal(2, prompt.Asked)
        Assert.Equal(0, Main_Program.hRTKDB)
        Assert.Equal(" 0 of  0", Counter)
    End Sub

    <Fact>
    Public Sub ReadOnlyFileRefusesSave()
        Dim file As String = CardFile("", "Ann")
        ' AddHandle reads the file's read-only attribute, so CRTK_PutField refuses the write; the
        ' box is expected to show "Ann" again, and the file must not contain "Anne".
        IO.File.SetAttributes(file, IO.FileAttributes.ReadOnly)
        Open(file)
        Assert.True(Main_Program.IsDatabaseReadOnly())

        Field("First Name").Text = "Anne"
        Main_Program.frmMain.cmdSave.PerformClick()

        Assert.Equal("Ann", Field("First Name").Text)
        Assert.DoesNotContain("Anne", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub CounterKeepsTheOffsetInRange()
        Open(CardFile("", "Ann", "Ben"))
        ' Offsets outside the range are expected to be clamped: 7 shows the last of the two cards,
        ' and -3 the first.
        Main_Program.ShowCard(7)
        Assert.Equal(" 2 of  2", Counter)
        Assert.Equal("Ben", Field("First Name").Text)
        Main_Program.ShowCard(-3)
        Assert.Equal(" 1 of  2", Counter)
    End Sub
End Class
