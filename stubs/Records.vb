' Stand-in for the CRM platform's SOAP server; it is not part of the client libraries.
' This file: what it holds (user, sessions, records, recycle bin) and the calls that sign in
' and out and change records.

Friend Class UserAccount
    Public Id As String
    Public Name As String
    Public Password As String
End Class

Friend Class Session
    Public Id As String
    Public User As UserAccount
    Public Requests As Integer
End Class

Friend Class StoredRecord
    Public Id As String
    Public Type As String
    ''' <summary>Field name to its value element (in the sobject namespace), Id not among them.</summary>
    Public ReadOnly Fields As New Dictionary(Of String, XElement)(StringComparer.OrdinalIgnoreCase)
    Public Deleted As Boolean
    Public Modstamp As DateTime

    Public Function Value(name As String) As String
        If String.Equals(name, "Id", StringComparison.OrdinalIgnoreCase) Then Return Id
        Dim e As XElement = Nothing
        If Fields.TryGetValue(name, e) Then Return e.Value
        Return Nothing
    End Function

    Public Sub SetValue(name As String, value As String)
        Fields(name) = New XElement(StandInServer.ObjNs + name, value)
    End Sub
End Class

Partial Public Class StandInServer

    Private Const RequestLimit As Integer = 15000
    Private Const IdDigits As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

    Private ReadOnly startTime As DateTime
    Private ReadOnly organizationId As String
    Private ReadOnly profileId As String
    Private ReadOnly users As New List(Of UserAccount)()
    Private ReadOnly sessions As New Dictionary(Of String, Session)()
    Private ReadOnly prefixes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private idCount As Integer
    Private ReadOnly records As New List(Of StoredRecord)()
    Private ReadOnly byId As New Dictionary(Of String, StoredRecord)()
    ''' <summary>Each type it has held records of, by name as first sent.</summary>
    Private ReadOnly types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Deletions for getDeleted: id, type, date.</summary>
    Private ReadOnly deletions As New List(Of Tuple(Of String, String, DateTime))()

    ' ---- ids ----

    ''' <summary>A new 18-character id: the type's 3-character prefix, a counter, and the
    ''' 3-character case suffix.</summary>
    Private Function NewId(type As String) As String
        idCount += 1
        Dim core = KeyPrefix(type) & idCount.ToString().PadLeft(12, "0"c)
        Return core & IdSuffix(core)
    End Function

    Private Function KeyPrefix(type As String) As String
        Dim prefix As String = Nothing
        If Not prefixes.TryGetValue(type, prefix) Then
            Dim n = prefixes.Count
            ' Prefixes are handed out in order of first use. The constructor's Organization,
            ' Profile and User get a00, a01 and a02, and later types follow. On the real server
            ' each standard type has a fixed prefix, such as 001 for Account.
            prefix = "a" & IdDigits(n \ IdDigits.Length Mod IdDigits.Length) & IdDigits(n Mod IdDigits.Length)
            prefixes(type) = prefix
        End If
        Return prefix
    End Function

    Private Shared Function IdSuffix(core As String) As String
        Const letters = "ABCDEFGHIJKLMNOPQRSTUVWXYZ012345"
        Dim suffix = ""
        For chunk = 0 To 2
            Dim bits = 0
            For i = 0 To 4
                Dim c = core(chunk * 5 + i)
                If c >= "A"c AndAlso c <= "Z"c Then bits = bits Or (1 << i)
            Next
            suffix &= letters(bits)
        Next
        Return suffix
    End Function

    ''' <summary>The record with this id (15 or 18 characters), deleted ones too; else Nothing.</summary>
    Private Function Find(id As String) As StoredRecord
        If id Is Nothing Then Return Nothing
        id = id.Trim()
        If id.Length = 15 Then id &= IdSuffix(id)
        Dim r As StoredRecord = Nothing
        byId.TryGetValue(id, r)
        Return r
    End Function

    Private Function FindUser(id As String) As UserAccount
        If id Is Nothing Then Return Nothing
        id = id.Trim()
        If id.Length = 15 Then id &= IdSuffix(id)
        Return users.FirstOrDefault(Function(u) u.Id = id)
    End Function

    ''' <summary>The type name as first stored; a fault for a type it holds no records of.</summary>
    Private Function KnownType(type As String) As String
        Dim name As String = Nothing
        ' A type is refused here until a record of it has been stored, and that includes standard
        ' types. The real server knows its whole schema whether records exist or not.
        If type Is Nothing OrElse Not types.TryGetValue(type.Trim(), name) Then
            Throw New SoapFault("INVALID_TYPE", "sObject type '" & type & "' is not supported.")
        End If
        Return name
    End Function

    ' ---- sessions and users ----

    Private Function RequireSession(header As XElement) As Session
        Dim id = HeaderValue(header, "SessionHeader", "sessionId")
        Dim session As Session = Nothing
        If id Is Nothing OrElse Not sessions.TryGetValue(id, session) Then
            Throw New SoapFault("INVALID_SESSION_ID", "Invalid Session ID found in SessionHeader: Illegal Session")
        End If
        session.Requests += 1
        Return session
    End Function

    Private Function Login(op As XElement) As XElement
        Dim name = Arg(op, "username")
        Dim password = Arg(op, "password")
        ' The password must equal the stored one exactly. Unlike the real login call, no security
        ' token is split off the end and no IP or lockout rule applies.
        Dim user = users.FirstOrDefault(Function(u) String.Equals(u.Name, name, StringComparison.OrdinalIgnoreCase) AndAlso u.Password = password)
        If user Is Nothing Then
            Throw New SoapFault("INVALID_LOGIN", "Invalid username, password, security token; or user locked out.")
        End If
        Dim session As New Session With {.Id = Guid.NewGuid().ToString("N"), .User = user}
        sessions.Add(session.Id, session)
        ' Both URLs are the bare endpoint here, while the real server returns instance URLs that
        ' carry the API path and version. passwordExpired and sandbox are always false.
        Return Obj("result",
                   Obj("metadataServerUrl", Endpoint),
                   Obj("passwordExpired", False),
                   Obj("sandbox", False),
                   Obj("serverUrl", Endpoint),
                   Obj("sessionId", session.Id),
                   Obj("userId", user.Id),
                   UserInfoXml("userInfo", user))
    End Function

    Private Function UserInfo(user As UserAccount) As XElement
        Return UserInfoXml("result", user)
    End Function

    Private Function UserInfoXml(name As String, user As UserAccount) As XElement
        ' Apart from the ids and the user name, which also stands in for email and full name,
        ' every value here is fixed. The real server reports the org's and the user's own
        ' settings.
        Return Obj(name,
                   Obj("accessibilityMode", False),
                   Obj("orgAttachmentFileSizeLimit", 5242880),
                   Obj("orgDisallowHtmlAttachments", False),
                   Obj("orgHasPersonAccounts", False),
                   Obj("organizationId", organizationId),
                   Obj("organizationMultiCurrency", False),
                   Obj("organizationName", "Stand-in"),
                   Obj("profileId", profileId),
                   Obj("sessionSecondsValid", 7200),
                   Obj("userEmail", user.Name),
                   Obj("userFullName", user.Name),
                   Obj("userId", user.Id),
                   Obj("userLanguage", "en_US"),
                   Obj("userLocale", "en_US"),
                   Obj("userName", user.Name),
                   Obj("userTimeZone", "GMT"),
                   Obj("userType", "Standard"),
                   Obj("userUiSkin", "Theme3"))
    End Function

    Private Function Logout(session As Session) As Object
        sessions.Remove(session.Id)
        Return Nothing
    End Function

    Private Function InvalidateSessions(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each id In Args(op, "sessionIds")
            If sessions.Remove(id.Trim()) Then
                results.Add(Obj("result", Obj("success", True)))
            Else
                results.Add(Obj("result", Obj("success", False), ErrorXml("errors", "INVALID_SESSION_ID", "No live session with id " & id)))
            End If
        Next
        Return results
    End Function

    Private Function SetPassword(op As XElement) As XElement
        Dim user = FindUser(Arg(op, "userId"))
        If user Is Nothing Then Throw New SoapFault("INVALID_ID_FIELD", "No user with id " & Arg(op, "userId"))
        Dim password = Arg(op, "password")
        If String.IsNullOrEmpty(password) Then Throw New SoapFault("INVALID_NEW_PASSWORD", "The new password is empty")
        user.Password = password
        Return Obj("result")
    End Function

    Private Function ResetPassword(op As XElement) As XElement
        Dim user = FindUser(Arg(op, "userId"))
        If user Is Nothing Then Throw New SoapFault("INVALID_ID_FIELD", "No user with id " & Arg(op, "userId"))
        user.Password = Guid.NewGuid().ToString("N").Substring(0, 12)
        Return Obj("result", Obj("password", user.Password))
    End Function

    ' ---- records ----

    ''' <summary>Copies the fields of an sObject element onto a record: nil elements and Id are
    ''' skipped, fieldsToNull names are cleared.</summary>
    Private Shared Sub ApplyFields(record As StoredRecord, source As XElement)
        For Each e In source.Elements()
            Dim name = e.Name.LocalName
            If name = "fieldsToNull" Then
                If Not IsNil(e) Then record.Fields.Remove(e.Value.Trim())
            ElseIf name <> "Id" AndAlso Not IsNil(e) Then
                ' Any element name becomes a field, with no schema check. The real server refuses
                ' fields its object does not have with INVALID_FIELD.
                record.Fields(name) = New XElement(ObjNs + name, e.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), e.Nodes())
            End If
        Next
    End Sub

    Private Sub Touch(record As StoredRecord)
        Dim now = DateTime.UtcNow
        record.Modstamp = now
        record.Fields("LastModifiedDate") = New XElement(ObjNs + "LastModifiedDate", now)
        record.Fields("SystemModstamp") = New XElement(ObjNs + "SystemModstamp", now)
    End Sub

    ''' <summary>Stores a new record of the given type from an sObject element.</summary>
    Private Function Insert(type As String, source As XElement) As StoredRecord
        If Not types.ContainsKey(type) Then types.Add(type, type)
        type = types(type)
        Dim record As New StoredRecord With {.Id = NewId(type), .Type = type}
        If source IsNot Nothing Then ApplyFields(record, source)
        ' Only CreatedDate, LastModifiedDate and SystemModstamp are filled in here. The real
        ' server also sets system fields such as CreatedById and LastModifiedById.
        record.Fields("CreatedDate") = New XElement(ObjNs + "CreatedDate", DateTime.UtcNow)
        Touch(record)
        records.Add(record)
        byId.Add(record.Id, record)
        Return record
    End Function

    ''' <summary>Creates one record; the error (code, message) when it cannot.</summary>
    Private Function CreateOne(source As XElement, ByRef record As StoredRecord) As String()
        Dim type = XsiType(source)
        If type Is Nothing Then Return {"INVALID_TYPE", "The record has no xsi:type naming its sObject type"}
        record = Insert(type, source)
        Return Nothing
    End Function

    ''' <summary>Updates one live record from an sObject element; the error when it cannot.</summary>
    Private Function UpdateOne(source As XElement, ByRef record As StoredRecord) As String()
        Dim id = Arg(source, "Id")
        record = Find(id)
        If record Is Nothing Then Return {"INVALID_ID_FIELD", "No record with id " & id}
        If record.Deleted Then Return {"ENTITY_IS_DELETED", "The record " & record.Id & " is deleted"}
        Dim type = XsiType(source)
        If type IsNot Nothing AndAlso Not String.Equals(type, record.Type, StringComparison.OrdinalIgnoreCase) Then
            Return {"INVALID_TYPE", "The record " & record.Id & " is a " & record.Type & ", not a " & type}
        End If
        ApplyFields(record, source)
        Touch(record)
        Return Nothing
    End Function

    Private Function Create(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each source In Children(op, "sObjects")
            Dim record As StoredRecord = Nothing
            Dim failure = CreateOne(source, record)
            results.Add(If(failure Is Nothing, Outcome(record.Id, Nothing, Nothing), Outcome(Nothing, failure(0), failure(1))))
        Next
        Return results
    End Function

    Private Function Update(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each source In Children(op, "sObjects")
            Dim record As StoredRecord = Nothing
            Dim failure = UpdateOne(source, record)
            results.Add(If(failure Is Nothing, Outcome(record.Id, Nothing, Nothing), Outcome(Arg(source, "Id"), failure(0), failure(1))))
        Next
        Return results
    End Function

    ''' <summary>Matches each record on the external id field: updates the one live record of
    ''' its type with that value, or creates a new one.</summary>
    Private Function Upsert(op As XElement) As Object
        Dim field = If(Arg(op, "externalIDFieldName"), "").Trim()
        Dim results As New List(Of XElement)()
        For Each source In Children(op, "sObjects")
            Dim type = XsiType(source)
            Dim value = Arg(source, field)
            Dim failure As String() = Nothing
            Dim record As StoredRecord = Nothing
            Dim created = False
            If type Is Nothing Then
                failure = {"INVALID_TYPE", "The record has no xsi:type naming its sObject type"}
            ElseIf field = "" OrElse value Is Nothing Then
                failure = {"MISSING_ARGUMENT", "The record has no value for the external id field '" & field & "'"}
            Else
                ' Any field can be matched on here. The real server accepts only Id or a field
                ' defined as an external id and refuses others.
                Dim matches = records.Where(Function(r) Not r.Deleted AndAlso String.Equals(r.Type, type, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(r.Value(field), value, StringComparison.OrdinalIgnoreCase)).ToList()
                If matches.Count > 1 Then
                    failure = {"DUPLICATE_EXTERNAL_ID", matches.Count & " records of " & type & " have " & field & " = " & value}
                ElseIf matches.Count = 1 Then
                    record = matches(0)
                    ApplyFields(record, source)
                    Touch(record)
                Else
                    record = Insert(type, source)
                    created = True
                End If
            End If
            If failure Is Nothing Then
                results.Add(Outcome(record.Id, Nothing, Nothing, Obj("created", created)))
            Else
                results.Add(Outcome(Nothing, failure(0), failure(1), Obj("created", False)))
            End If
        Next
        Return results
    End Function

    Private Sub MoveToBin(record As StoredRecord)
        record.Deleted = True
        Touch(record)
        deletions.Add(Tuple.Create(record.Id, record.Type, record.Modstamp))
    End Sub

    Private Function Delete(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each id In Args(op, "ids")
            Dim record = Find(id)
            If record Is Nothing Then
                results.Add(Outcome(id, "INVALID_ID_FIELD", "No record with id " & id))
            ElseIf record.Deleted Then
                results.Add(Outcome(record.Id, "ENTITY_IS_DELETED", "The record " & record.Id & " is already deleted"))
            Else
                MoveToBin(record)
                results.Add(Outcome(record.Id, Nothing, Nothing))
            End If
        Next
        Return results
    End Function

    Private Function Undelete(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each id In Args(op, "ids")
            Dim record = Find(id)
            If record Is Nothing OrElse Not record.Deleted Then
                results.Add(Outcome(id, "UNDELETE_FAILED", "No record with id " & id & " in the recycle bin"))
            Else
                record.Deleted = False
                Touch(record)
                deletions.RemoveAll(Function(d) d.Item1 = record.Id)
                results.Add(Outcome(record.Id, Nothing, Nothing))
            End If
        Next
        Return results
    End Function

    Private Function EmptyRecycleBin(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each id In Args(op, "ids")
            Dim record = Find(id)
            If record Is Nothing OrElse Not record.Deleted Then
                results.Add(Outcome(id, "INVALID_ID_FIELD", "No record with id " & id & " in the recycle bin"))
            Else
                records.Remove(record)
                byId.Remove(record.Id)
                results.Add(Outcome(record.Id, Nothing, Nothing))
            End If
        Next
        Return results
    End Function

    ''' <summary>Updates each master record, deletes the records merged into it and points
    ''' fields that named those records at the master.</summary>
    Private Function Merge(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each request In Children(op, "request")
            Dim source = Child(request, "masterRecord")
            Dim mergeIds = Args(request, "recordToMergeIds")
            Dim master As StoredRecord = Nothing
            Dim failure = If(source Is Nothing, New String() {"MISSING_ARGUMENT", "The merge request has no masterRecord"}, UpdateOne(source, master))
            Dim merged As New List(Of StoredRecord)()
            If failure Is Nothing Then
                For Each id In mergeIds
                    Dim r = Find(id)
                    ' Here any type and any number of records can be merged. The real merge call
                    ' takes at most two records to merge into the master, and only a few types
                    ' such as accounts, contacts and leads.
                    If r Is Nothing OrElse r.Deleted OrElse r Is master OrElse r.Type <> master.Type Then
                        failure = {"INVALID_ID_FIELD", "Cannot merge record " & id & " into " & master.Id}
                        Exit For
                    End If
                    merged.Add(r)
                Next
            End If
            If failure IsNot Nothing Then
                results.Add(Outcome(If(master Is Nothing, Nothing, master.Id), failure(0), failure(1)))
                Continue For
            End If
            Dim related As New List(Of String)()
            For Each r In merged
                MoveToBin(r)
                For Each other In records.Where(Function(x) Not x.Deleted)
                    For Each f In other.Fields.Values.Where(Function(v) Not v.HasElements AndAlso v.Value = r.Id).ToList()
                        f.Value = master.Id
                        If Not related.Contains(other.Id) Then related.Add(other.Id)
                    Next
                Next
            Next
            results.Add(Outcome(master.Id, Nothing, Nothing,
                                Many("mergedRecordIds", merged.Select(Function(r) r.Id)),
                                Many("updatedRelatedIds", related)))
        Next
        Return results
    End Function

End Class
