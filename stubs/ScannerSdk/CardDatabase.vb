' Stand-in for the card scanner SDK's run-time library (see Crtk.vb): its card databases, by
' handle. A .cdb file here is a DataSet written as XML: one Settings row (an optional Password, and
' NextID, the ID the next card gets, so that IDs are never reused), a Card row per card in the
' order the cards were made (its ID and an optional base64 Image), and a Field row per set field
' (CardID, Name, Value). The file's read-only attribute makes the database read-only.
Imports System.Data
Imports System.IO

Partial Public Module Crtk

    Private Class CardDatabase
        Public File As String
        Public Data As DataSet
        Public IsReadOnly As Boolean
        ' The data as it was when the update began; Nothing outside an update.
        Public BeforeUpdate As DataSet
    End Class

    Private ReadOnly databases As New Dictionary(Of Integer, CardDatabase)
    Private lastHandle As Integer

    Private Function NewCardSet() As DataSet
        Dim data As New DataSet("CardDatabase")
        With data.Tables.Add("Settings").Columns
            .Add("Password", GetType(String))
            .Add("NextID", GetType(Integer))
        End With
        With data.Tables.Add("Card").Columns
            .Add("ID", GetType(Integer))
            .Add("Image", GetType(Byte()))
        End With
        With data.Tables.Add("Field").Columns
            .Add("CardID", GetType(Integer))
            .Add("Name", GetType(String))
            .Add("Value", GetType(String))
        End With
        Return data
    End Function

    Private Function AddHandle(ByVal file As String, ByVal data As DataSet) As Integer
        lastHandle += 1
        databases(lastHandle) = New CardDatabase With {
            .File = file, .Data = data,
            .IsReadOnly = (IO.File.GetAttributes(file) And FileAttributes.ReadOnly) <> 0}
        Return lastHandle
    End Function

    ' Creates an empty database, replacing any file of that name.
    Public Function CRTK_CreateDatabase(ByVal file As String, ByRef hDB As Integer) As Integer
        Dim data As DataSet = NewCardSet()
        data.Tables("Settings").Rows.Add(Nothing, 1)
        Try
            data.WriteXml(file)
        Catch
            Return CRTK_FAIL
        End Try
        hDB = AddHandle(file, data)
        Return CRTK_OK
    End Function

    Public Function CRTK_OpenDatabase(ByVal file As String, ByVal password As String, ByRef hDB As Integer) As Integer
        Dim data As DataSet = NewCardSet()
        Try
            data.ReadXml(file, XmlReadMode.IgnoreSchema)
        Catch
            Return CRTK_FAIL
        End Try
        If data.Tables("Settings").Rows.Count <> 1 Then Return CRTK_FAIL
        Dim wanted As String = data.Tables("Settings").Rows(0)("Password").ToString()
        If wanted <> "" AndAlso wanted <> password Then Return CRTK_PASSWORD
        hDB = AddHandle(file, data)
        Return CRTK_OK
    End Function

    Public Sub CRTK_CloseDatabase(ByVal hDB As Integer)
        databases.Remove(hDB)
    End Sub

    Public Function CRTK_IsReadOnly(ByVal hDB As Integer) As Boolean
        Return databases(hDB).IsReadOnly
    End Function

    Private Function Cards(ByVal hDB As Integer) As DataRowCollection
        Return databases(hDB).Data.Tables("Card").Rows
    End Function

    Public Function CRTK_GetCardCount(ByVal hDB As Integer) As Integer
        Return Cards(hDB).Count
    End Function

    ' 0 when no card is at that offset.
    Public Function CRTK_GetCardID(ByVal hDB As Integer, ByVal offset As Integer) As Integer
        If offset < 0 OrElse offset >= Cards(hDB).Count Then Return 0
        Return Cards(hDB)(offset)("ID")
    End Function

    ' Whether the card exists; if so, offset is where it stands.
    Public Function CRTK_GetCardOffset(ByVal hDB As Integer, ByVal id As Integer, ByRef offset As Integer) As Boolean
        For i As Integer = 0 To Cards(hDB).Count - 1
            If Cards(hDB)(i)("ID") = id Then
                offset = i
                Return True
            End If
        Next
        Return False
    End Function

    ' Written at once, unless an update is going on.
    Private Function Changed(ByVal db As CardDatabase) As Boolean
        If db.BeforeUpdate Is Nothing Then db.Data.WriteXml(db.File)
        Return True
    End Function

    Public Function CRTK_CreateCard(ByVal hDB As Integer, ByRef id As Integer, ByRef offset As Integer) As Boolean
        Dim db As CardDatabase = databases(hDB)
        If db.IsReadOnly Then Return False
        Dim settings As DataRow = db.Data.Tables("Settings").Rows(0)
        id = settings("NextID")
        settings("NextID") = id + 1
        Cards(hDB).Add(id, Nothing)
        offset = Cards(hDB).Count - 1
        Return Changed(db)
    End Function

    Public Function CRTK_DeleteCard(ByVal hDB As Integer, ByVal id As Integer) As Boolean
        Dim db As CardDatabase = databases(hDB)
        Dim offset As Integer
        If db.IsReadOnly OrElse Not CRTK_GetCardOffset(hDB, id, offset) Then Return False
        Cards(hDB).RemoveAt(offset)
        Dim fields As DataRowCollection = db.Data.Tables("Field").Rows
        For i As Integer = fields.Count - 1 To 0 Step -1
            If fields(i)("CardID") = id Then fields.RemoveAt(i)
        Next
        Return Changed(db)
    End Function

    Private Function FindField(ByVal hDB As Integer, ByVal id As Integer, ByVal name As String) As DataRow
        For Each field As DataRow In databases(hDB).Data.Tables("Field").Rows
            If field("CardID") = id AndAlso field("Name") = name Then Return field
        Next
        Return Nothing
    End Function

    ' Any field name; an unset field reads "".
    Public Function CRTK_GetField(ByVal hDB As Integer, ByVal id As Integer, ByVal name As String) As String
        Dim field As DataRow = FindField(hDB, id, name)
        If field Is Nothing Then Return ""
        Return field("Value").ToString()
    End Function

    Public Function CRTK_PutField(ByVal hDB As Integer, ByVal id As Integer, ByVal name As String, ByVal value As String) As Boolean
        Dim db As CardDatabase = databases(hDB)
        Dim offset As Integer
        If db.IsReadOnly OrElse Not CRTK_GetCardOffset(hDB, id, offset) Then Return False
        Dim field As DataRow = FindField(hDB, id, name)
        If field Is Nothing Then
            db.Data.Tables("Field").Rows.Add(id, name, value)
        Else
            field("Value") = value
        End If
        Return Changed(db)
    End Function

    ' The card's image file bytes, or Nothing when it has none.
    Public Function CRTK_GetImage(ByVal hDB As Integer, ByVal id As Integer) As Byte()
        Dim offset As Integer
        If Not CRTK_GetCardOffset(hDB, id, offset) OrElse IsDBNull(Cards(hDB)(offset)("Image")) Then Return Nothing
        Return Cards(hDB)(offset)("Image")
    End Function

    Public Function CRTK_BeginUpdate(ByVal hDB As Integer) As Boolean
        Dim db As CardDatabase = databases(hDB)
        If db.IsReadOnly OrElse db.BeforeUpdate IsNot Nothing Then Return False
        db.BeforeUpdate = db.Data.Copy()
        Return True
    End Function

    ' Writes the file.
    Public Function CRTK_CommitUpdate(ByVal hDB As Integer) As Boolean
        Dim db As CardDatabase = databases(hDB)
        If db.BeforeUpdate Is Nothing Then Return False
        db.BeforeUpdate = Nothing
        Return Changed(db)
    End Function

    ' Undoes the update.
    Public Function CRTK_AbortUpdate(ByVal hDB As Integer) As Boolean
        Dim db As CardDatabase = databases(hDB)
        If db.BeforeUpdate Is Nothing Then Return False
        db.Data = db.BeforeUpdate
        db.BeforeUpdate = Nothing
        Return True
    End Function

End Module
