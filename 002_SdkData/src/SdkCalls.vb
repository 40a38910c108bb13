'The rest of the program module: the calls into the SDK library and its card database
Partial Module Main_Program
    'Handle of the open database, 0 when none is open
    Public hRTKDB As Integer

    Public Function InitLibrary() As Boolean
        Return CRTK_Init() = CRTK_OK
    End Function

    Public Sub TermLibrary()
        CRTK_Term()
    End Sub

    Public Function CreateDatabase(ByVal file As String) As Boolean
        Return CRTK_CreateDatabase(file, hRTKDB) = CRTK_OK
    End Function

    ''' <summary>
    ''' While the file wants a password, or the one given is wrong, the password form asks for it
    ''' again, until the database opens or the form is cancelled.
    ''' </summary>
    Public Function OpenDatabase(ByVal file As String, ByVal password As String, ByVal passwordForm As GetPasswordForm) As Boolean
        Dim status As Integer = CRTK_OpenDatabase(file, password, hRTKDB)
        Do While status = CRTK_PASSWORD
            If passwordForm.Run(file, password) = False Then Return False
            status = CRTK_OpenDatabase(file, password, hRTKDB)
        Loop
        Return status = CRTK_OK
    End Function

    Public Sub CloseDatabase()
        If hRTKDB <> 0 Then CRTK_CloseDatabase(hRTKDB)
        hRTKDB = 0
    End Sub

    Public Function IsDatabaseReadOnly() As Boolean
        Return hRTKDB <> 0 AndAlso CRTK_IsReadOnly(hRTKDB)
    End Function

    'The card's fields were edited (Save is on): ask whether to save them first
    Public Sub QuerySaveChanges()
        If frmMain.cmdSave.Enabled Then
            If MsgBox("Do you want to save the changes to this card?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                OnSaveCard()
            End If
        End If
    End Sub

    Public Function GetNumberOfCards() As Integer
        Return CRTK_GetCardCount(hRTKDB)
    End Function

    Public Function GetCardID(ByVal cardOffset As Integer) As Integer
        Return CRTK_GetCardID(hRTKDB, cardOffset)
    End Function

    Public Function CreateCard(ByRef cardID As Integer, ByRef cardOffset As Integer) As Boolean
        Return CRTK_CreateCard(hRTKDB, cardID, cardOffset)
    End Function

    Public Function DeleteCard(ByVal cardID As Integer) As Boolean
        Return CRTK_DeleteCard(hRTKDB, cardID)
    End Function

    Public Function QueryExists(ByVal cardID As Integer, ByRef cardOffset As Integer) As Boolean
        Return CRTK_GetCardOffset(hRTKDB, cardID, cardOffset)
    End Function

    Public Function BeginUpdate() As Boolean
        Return CRTK_BeginUpdate(hRTKDB)
    End Function

    Public Function CommitUpdate() As Boolean
        Return CRTK_CommitUpdate(hRTKDB)
    End Function

    Public Function AbortUpdate() As Boolean
        Return CRTK_AbortUpdate(hRTKDB)
    End Function

    Public Function GetValue(ByVal cardID As Integer, ByVal fieldName As String) As String
        Return CRTK_GetField(hRTKDB, cardID, fieldName)
    End Function

    Public Function PutValue(ByVal cardID As Integer, ByVal fieldName As String, ByVal value As String) As Boolean
        Return CRTK_PutField(hRTKDB, cardID, fieldName, value)
    End Function

    Public Function QueryHasImage(ByVal cardID As Integer) As Boolean
        Return CRTK_GetImage(hRTKDB, cardID) IsNot Nothing
    End Function

    'Sets image to the card's image, or to Nothing when it has none
    Public Function GetCardImage(ByVal cardID As Integer, ByRef image As System.Drawing.Image) As Boolean
        Dim bytes As Byte() = CRTK_GetImage(hRTKDB, cardID)
        If bytes Is Nothing Then
            image = Nothing
        Else
            image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(bytes))
        End If
        Return image IsNot Nothing
    End Function
End Module
