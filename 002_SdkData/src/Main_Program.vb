Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility
Imports System.String

Partial Module Main_Program
    Public frmMain As MainForm
    Public flgInhibitChange As Boolean
    Private gCardOffset As Integer
    Private gCardID As Integer
    Const tabImage As Short = 2
    Const mstrFilter As String = "CardScan File (*.cdb)|*.cdb|All Files (*.*)|*.*"
    'The main card image viewing and creating program module

    <STAThread()>
    Public Sub Main()
        ' If the library fails to initialise, no form is shown and the program ends.
        If InitLibrary() = False Then
        Else
            frmMain = New MainForm
            System.Windows.Forms.Application.Run(frmMain)
        End If
    End Sub
    '-------------------- File menu: ---------------------
    '                 I. New Catalog File
    '                 II. Open Catalog File
    '                 ---------------------------------
    '                 III. Recent File List
    '                 ---------------------------------
    '                 IV. Exit.
    Public Sub OnNewFile()
        ' Any runtime error jumps to L0, which reports it.
        On Error GoTo L0

        ' Pending edits are handled before the dialog opens; cancelling afterwards leaves the
        ' current database open.
        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it

        'Prompt for a file name
        Dim sNewFile As String
        With frmMain.SaveDialog
            .Title = "Create New Database"
            .InitialDirectory = "c:\Program Files\Lordarel\CardScan"
            'Beginning with Version 3.3, the Database file is specially assigned with extension ".cdb"
            'This file filter is activated so as to collect all CDB files under the CardScan directory
            'to make the user file searching easier.
            .Filter = mstrFilter
            .FilterIndex = 0
            If .ShowDialog() <> DialogResult.OK Then Exit Sub

            If Len(.FileName) Then
                sNewFile = .FileName
            Else
                Exit Sub
            End If
        End With

        'Close the current database
        CloseDatabase()

        'Create the new database
        If CreateDatabase(sNewFile) = True Then
            'Create a default "new card"
            OnNewCard()
        End If
        ' Runs whether or not creation succeeded, so the display always restarts at the first
        ' card.
        InitDisplay()
L0:
        ' After an error the old database may be closed, so the display is refreshed too.
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            InitDisplay()
        End If
    End Sub

    Public Sub OnOpenFile()
        On Error GoTo L0

        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it

        'Prompt for a file name
        Dim sNewFile As String
        With frmMain.OpenDialog
            .Title = "Open Database"
            .InitialDirectory = "c:\Program Files\Lordarel\CardScan"
            'Beginning with Version 3.3, the Database file is specially assigned with extension ".cdb"
            'This file filter is activated so as to collect all CDB files under the CardScan directory
            'to make the user file searching easier.
            .Filter = mstrFilter
            .FilterIndex = 0
            If .ShowDialog() <> DialogResult.OK Then Exit Sub

            If Len(.FileName) Then
                sNewFile = .FileName
            Else
                Exit Sub
            End If
        End With

        'Close the current database
        CloseDatabase()

        'Open the new database
        OpenDatabase(sNewFile, "", frmGetPassword.DefInstance)
        ' The title is set after opening so it reflects the newly opened database.
        If IsDatabaseReadOnly() Then
            frmMain.Text = "SDK Database Access Demo (Read-Only)"
        Else
            frmMain.Text = "SDK Database Access Demo"
        End If
        InitDisplay()
L0:
        ' An error is reported; if it left no database open, the display is refreshed to show so.
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            If hRTKDB = 0 Then InitDisplay()
        End If
    End Sub

    Public Sub OnGotoFirst()
        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it
        ShowCard(0)
    End Sub

    Public Sub OnGotoLast()
        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it
        ' With no cards this passes -1, which ShowCard clamps to 0.
        ShowCard(GetNumberOfCards() - 1)
    End Sub

    '--------Go to next card of the same kind---------------
    Public Sub OnGotoNext()
        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it
        ShowCard(gCardOffset + 1)
    End Sub

    Public Sub OnGotoPrev()
        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it
        ShowCard(gCardOffset - 1)
    End Sub

    '== ======================================================
    '--------------- Database Maintenance Routines -----------
    '            I. Create New Card
    '            II. Delete Current Card
    '            III. Save Current Card
    '            IV. Exit Program
    Public Sub OnNewCard()
        Dim newID As Integer, newOffset As Integer

        QuerySaveChanges()  'Save the current data base and cards (if any) before closing it
        If CreateCard(newID, newOffset) Then
            ShowCard(newOffset)
        End If
    End Sub

    Public Sub OnDeleteCard()
        ' Once BeginUpdate succeeds, every path ends in exactly one CommitUpdate or AbortUpdate.
        ' If it fails, nothing is written, but the display is still refreshed.
        If BeginUpdate() = True Then
            If QueryExists(gCardID, gCardOffset) = True Then
                If DeleteCard(gCardID) = True Then
                    CommitUpdate()
                Else
                    AbortUpdate()
                End If
            Else
                AbortUpdate()
            End If
        End If

        ' The same offset now shows whichever card holds that position; if the deleted card was
        ' the last, ShowCard clamps to the new last card.
        ShowCard(gCardOffset)
    End Sub

    'Save the values entered into the controls into the current card
    Public Sub OnSaveCard()
        Dim newOffset As Integer

        If BeginUpdate() = True Then
            If QueryExists(gCardID, newOffset) = True Then
                If PutCardData(gCardID) = True Then
                    CommitUpdate()
                Else
                    AbortUpdate()
                End If
            Else
                AbortUpdate()
                MsgBox("The card no longer exists.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            End If
        End If

        ' Show the card at the offset QueryExists reports. If the card is gone, fall back to the
        ' old offset, which ShowCard clamps.
        If QueryExists(gCardID, newOffset) = False Then
            newOffset = gCardOffset
        End If

        ShowCard(newOffset)
    End Sub

    Public Function OnExit() As Boolean
        ' The database is closed while the library is still initialised.
        CloseDatabase()
        TermLibrary()
        Return True
    End Function

    '== ======================================================
    '------------ Display, enable and update routines --------
    '           Initialize display to the showing of first card
    Public Sub InitDisplay()
        ShowCard(0)
    End Sub

    ''' <summary>
    ''' Any offset is accepted and clamped to 0..count-1, e.g. 7 with 5 cards shows offset 4 and " 5
    ''' of  5" (Str pads positive numbers with a space). With no cards the offset is 0, the ID is 0,
    ''' the fields are cleared and the counter reads " 0 of  0".
    ''' </summary>
    Public Sub ShowCard(ByVal cardOffset As Integer)
        Dim card, cardCount As Integer

        ' With hRTKDB zero the count is taken as 0 without calling GetNumberOfCards; EnableFields
        ' and EnableButtons repeat this check.
        If hRTKDB <> 0 Then cardCount = GetNumberOfCards() Else cardCount = 0

        'Make sure the card offset doesn't wander out of range
        If cardOffset < 0 Then
            cardOffset = 0
        ElseIf cardOffset >= cardCount Then
            If cardCount > 0 Then
                cardOffset = cardCount - 1
            Else
                cardOffset = 0
            End If
        End If
        gCardOffset = cardOffset

        If gCardOffset >= cardCount Then
            gCardID = 0
            ClearFields()
        Else
            'Get the card ID from the offset, and fill the fields with the
            'data from the card. Also put the current offset into the 
            'variable
            gCardID = GetCardID(gCardOffset)
            ' flgInhibitChange stays True while the fields and image are filled from the card and
            ' is reset only after both loads.
            flgInhibitChange = True
            GetCardData(gCardID)
            GetCardImage(gCardID, frmMain.imageCard.Image)
            flgInhibitChange = False
        End If

        EnableFields()
        EnableButtons()

        card = gCardOffset + 1
        If card > cardCount Then card = cardCount

        frmMain.lblCounter.Text = (Str(card) & " of " & Str(cardCount))
    End Sub

    ''' <summary>
    ''' Each text box's Tag names the card field it shows. The function always returns True.
    ''' </summary>
    Public Function GetCardData(ByRef cardID As Integer) As Boolean
        Dim i As Short

        flgInhibitChange = True

        With frmMain
            For i = 0 To .txtField.Count - 1
                .txtField(i).Text = GetValue(cardID, .txtField(i).Tag)
            Next i
        End With
        Return True
    End Function

    ''' <summary>
    ''' Writes every text box back through its Tag field name and always returns True.
    ''' flgInhibitChange is left True here.
    ''' </summary>
    Public Function PutCardData(ByRef cardID As Integer) As Boolean
        Dim i As Short

        flgInhibitChange = True

        With frmMain
            For i = 0 To .txtField.Count - 1
                PutValue(cardID, .txtField(i).Tag, .txtField(i).Text)
            Next i
        End With
        Return True
    End Function

    Public Sub EnableFields()
        Dim hasImage As Boolean, isOk As Boolean
        Dim tbox As Control
        Dim i As Short, j As Short, cardCount As Integer

        If hRTKDB <> 0 Then cardCount = GetNumberOfCards() Else cardCount = 0

        If (cardCount <> 0) And (gCardOffset < cardCount) Then
            isOk = True
            hasImage = QueryHasImage(gCardID)
        Else
            isOk = False
            hasImage = False
        End If

        'Step 1. Enable or disable all text boxes placed directly on the form
        For i = 0 To frmMain.Controls.Count - 1
            If TypeOf frmMain.Controls.Item(i) Is TextBox Then
                tbox = frmMain.Controls.Item(i)

                If isOk = True Then
                    tbox.Enabled = True
                    ' Window colour, and button-face colour for disabled boxes, so they appear
                    ' greyed.
                    tbox.BackColor = System.Drawing.SystemColors.Window
                Else
                    tbox.Enabled = False
                    tbox.BackColor = System.Drawing.SystemColors.Control
                End If
            End If
        Next i

        'Step 2. Enable all fields that should be enabled
        With frmMain.SSTab1
            For i = 0 To .TabPages.Count - 1
                ' The image tab follows whether the card has an image, not isOk; with no valid
                ' card hasImage is False, so it is disabled too.
                If i = tabImage Then
                    'If we are on the image tab, then don't enable it
                    'if there is no image stored in the current card
                    frmMain.SSTab1.TabPages.Item(i).Enabled = hasImage
                Else
                    frmMain.SSTab1.TabPages.Item(i).Enabled = isOk
                End If

                For j = 0 To frmMain.SSTab1.TabPages.Item(i).Controls.Count - 1
                    If TypeOf frmMain.SSTab1.TabPages.Item(i).Controls.Item(j) Is TextBox Then
                        tbox = frmMain.SSTab1.TabPages.Item(i).Controls.Item(j)
                        If isOk = True Then
                            tbox.Enabled = True
                            tbox.BackColor = System.Drawing.SystemColors.Window
                        Else
                            tbox.Enabled = False
                            tbox.BackColor = System.Drawing.SystemColors.Control
                        End If
                    End If
                Next j
            Next i
        End With
    End Sub

    Public Sub EnableButtons()
        Dim cardCount As Integer

        If hRTKDB <> 0 Then cardCount = GetNumberOfCards() Else cardCount = 0

        With frmMain
            If gCardOffset = 0 Then
                .cmdMoveFirst.Enabled = False
                .cmdPrevious.Enabled = False
            Else
                .cmdMoveFirst.Enabled = True
                .cmdPrevious.Enabled = True
            End If
            ' With no cards, cardCount - 1 is -1, so Next and Last are disabled, and Delete is
            ' disabled because 0 < 0 is false.
            If gCardOffset >= cardCount - 1 Then
                .cmdMoveLast.Enabled = False
                .cmdNext.Enabled = False
            Else
                .cmdMoveLast.Enabled = True
                .cmdNext.Enabled = True
            End If

            If hRTKDB <> 0 Then
                .cmdAddNew.Enabled = True
                .mnuCard_AddNew.Enabled = True
            Else
                .cmdAddNew.Enabled = False
                .mnuCard_AddNew.Enabled = False
            End If

            If gCardOffset < cardCount Then
                .cmdDelete.Enabled = True
                .mnuCard_Delete.Enabled = True
            Else
                .cmdDelete.Enabled = False
                .mnuCard_Delete.Enabled = False
            End If

            .cmdSave.Enabled = False

            .mnuCard_Save.Enabled = False
        End With
    End Sub

    Public Sub ClearFields()
        Dim i As Short

        ' The text boxes placed directly on the form, then every card field, the tabs' included.
        For i = 0 To frmMain.Controls.Count - 1
            If TypeOf frmMain.Controls.Item(i) Is TextBox Then frmMain.Controls.Item(i).Text = ""
        Next i
        For i = 0 To frmMain.txtField.Count - 1
            frmMain.txtField(i).Text = ""
        Next i
        frmMain.imageCard.Image = Nothing
    End Sub
End Module
