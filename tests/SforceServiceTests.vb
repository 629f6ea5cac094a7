''' <summary>SFDCService's ASMX client SforceService against the stand-in, with its event-based
''' async pattern and SforceServiceCompressed.</summary>
<Collection("StandIn")>
Public Class SforceServiceTests
    Private ReadOnly fx As StandInFixture
    Private ReadOnly client As SFDCService.SforceService
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own tag and
    ''' can pick out its own records among those other tests leave in the shared fixture.
    ''' </summary>
    Private ReadOnly tag As String = Guid.NewGuid().ToString("N")

    Public Sub New(fx As StandInFixture)
        Me.fx = fx
        ' Each test gets its own logged-in client, so a test that logs out or changes the password
        ' does not affect the session of another test.
        client = LoginSforceService(fx)
    End Sub

    ''' <summary>
    ''' Fails the test at once if any record was not created, so callers can index the returned ids
    ''' in the same order as the records they passed.
    ''' </summary>
    Private Function Create(ParamArray records() As sObject) As String()
        Dim results = client.create(records)
        Assert.All(results, Sub(r) Assert.True(r.success))
        Return results.Select(Function(r) r.id).ToArray()
    End Function

    <Fact>
    Public Sub SignInAndOut()
        ' A second client with only the endpoint set logs in twice, which opens two separate
        ' sessions next to the one held by client.
        Dim other As New SFDCService.SforceService With {.Url = fx.Endpoint}
        Dim logins = {1, 2}.Select(Function(i) other.login(fx.Username, fx.Password)).ToArray()
        Assert.Equal(fx.Endpoint, logins(0).serverUrl)
        Assert.Equal(fx.Username, logins(0).userInfo.userName)
        Assert.NotEqual(logins(0).sessionId, logins(1).sessionId)
        Dim info = client.getUserInfo()
        ' client's session belongs to the same fixture user, so its userId must equal the one
        ' returned by the second login.
        Assert.Equal(logins(1).userId, info.userId)
        Assert.Equal(fx.Username, info.userName)
        ' Both new sessions are ended from client, whose own session stays open for the limit
        ' check and for logout.
        Dim ended = client.invalidateSessions(logins.Select(Function(l) l.sessionId).ToArray())
        Assert.Equal({True, True}, ended.Select(Function(r) r.success))
        ' LimitInfoHeaderValue is filled from the header of the latest response, here the
        ' invalidateSessions answer.
        Assert.Equal(2, client.LimitInfoHeaderValue.limitInfo(0).current)
        client.logout()
    End Sub

    <Fact>
    Public Sub ChangeRecords()
        ' Website doubles as the match key for the upsert below: the three records get websites
        ' tag1 to tag3.
        Dim ids = Create(Enumerable.Range(1, 3).Select(Function(i) New Account With {.Name = tag & i, .Description = "d" & i, .Website = tag & i}).ToArray())
        ' fieldsToNull clears Description on the first record; the second update names no
        ' Description, so "d2" must survive, as the later assertion checks.
        Dim updated = client.update({New Account With {.Id = ids(0), .Name = tag & "A", .fieldsToNull = {"Description"}}, New Account With {.Id = ids(1), .Name = tag & "B"}})
        Assert.Equal(ids.Take(2), updated.Select(Function(r) r.id))
        ' tag3 matches the third created record, so it is updated (created False) and keeps its
        ' id; tag4 matches nothing, so a new record is made (created True).
        Dim upserted = client.upsert("Website", {New Account With {.Website = tag & 3, .Name = tag & "C"}, New Account With {.Website = tag & 4, .Name = tag & "D"}})
        Assert.Equal({False, True}, upserted.Select(Function(r) r.created))
        Assert.Equal(ids(2), upserted(0).id)
        Dim newId = upserted(1).id
        ' The record from the upsert is merged into the second account, which also gets Phone =
        ' tag; the merged-away record ends up deleted, which lets emptyRecycleBin find it.
        Dim merged = client.merge({New MergeRequest With {.masterRecord = New Account With {.Id = ids(1), .Phone = tag}, .recordToMergeIds = {newId}}})
        Assert.Equal({newId}, merged(0).mergedRecordIds)
        Assert.True(client.delete({ids(2)}).Single().success)
        Assert.True(client.undelete({ids(2)}).Single().success)
        Assert.Equal(newId, client.emptyRecycleBin({newId}).Single().id)
        ' The first three ids are live, with the third restored by undelete. newId was removed for
        ' good by emptyRecycleBin, so its slot comes back as Nothing.
        Dim back = client.retrieve("Name, Description, Phone", "Account", {ids(0), ids(1), ids(2), newId})
        Assert.Equal({tag & "A", tag & "B", tag & "C"}, Names(back.Take(3)))
        Assert.Null(CType(back(0), Account).Description)
        Assert.Equal("d2", CType(back(1), Account).Description)
        Assert.Equal(tag, CType(back(1), Account).Phone)
        Assert.Null(back(3))
    End Sub

    <Fact>
    Public Sub ReadRecords()
        Dim ids = Create(Accounts(tag, 3))
        Dim soql = "SELECT Id, Name FROM Account WHERE Industry = '" & tag & "' ORDER BY Name DESC"
        ' With a batch size of 2, the three matching records split into a first page of two (done
        ' False) and a rest page of one reached through the query locator.
        client.QueryOptionsValue = New SFDCService.QueryOptions With {.batchSize = 2, .batchSizeSpecified = True}
        Dim first = client.query(soql)
        Assert.Equal({tag & "-3", tag & "-2"}, Names(first.records))
        Assert.False(first.done)
        Dim rest = client.queryMore(first.queryLocator)
        Assert.Equal({tag & "-1"}, Names(rest.records))
        Assert.True(rest.done)
        ' Clearing the options returns later calls to unpaged results.
        client.QueryOptionsValue = Nothing
        client.delete({ids(0)})
        ' queryAll also returns deleted records, so the count stays 3 after ids(0) is deleted,
        ' where query would give 2.
        Assert.Equal(3, client.queryAll(soql).size)
        Assert.Equal({tag & "-2", tag & "-3"}, Names(client.retrieve("Name", "Account", {ids(1), ids(2)})))
        Dim found = client.search("FIND {" & tag & "} RETURNING Account(Name)")
        ' search skips the deleted record, so only the last two ids are expected, in creation
        ' order.
        Assert.Equal(ids.Skip(1), found.searchRecords.Select(Function(r) r.record.Id))
    End Sub

    <Fact>
    Public Sub Describe()
        Dim accountId = Create(Accounts(tag, 1))(0)
        Create(New Contact With {.LastName = tag})
        Dim both = {"Account", "Contact"}
        Dim pages = {"P" & tag, "Q" & tag}
        Dim recordTypeIds = {"012000000000001AAA", "012000000000002AAA"}
        Assert.Contains("Account", client.describeGlobal().sobjects.Select(Function(o) o.name))
        Dim account = client.describeSObject("Account")
        ' The object's key prefix must be the first three characters of the ids it hands out.
        Assert.Equal(accountId.Substring(0, 3), account.keyPrefix)
        Assert.Contains("Industry", account.fields.Select(Function(f) f.name))
        ' Most describe calls below are expected to answer one entry per requested name, in
        ' request order.
        Assert.Equal(both, client.describeSObjects(both).Select(Function(d) d.name))
        Assert.Equal(both, client.describeDataCategoryGroups(both).Select(Function(g) g.sobject))
        Dim pairs = both.Select(Function(t) New DataCategoryGroupSobjectTypePair With {.sobject = t, .dataCategoryGroupName = t & tag}).ToArray()
        Dim structures = client.describeDataCategoryGroupStructures(pairs, False)
        Assert.Equal(pairs.Select(Function(p) p.dataCategoryGroupName), structures.Select(Function(g) g.name))
        Assert.Contains("LastName", structures(1).topCategories.Select(Function(t) t.name))
        Assert.Equal(pages, client.describeFlexiPages(pages).Select(Function(p) p.name))
        Assert.Contains("Contact", client.describeAppMenu(AppMenuType.AppSwitcher).Select(Function(m) m.name))
        Assert.Contains("Contact", client.describeGlobalTheme().theme.Select(Function(t) t.name))
        Assert.Equal(both, client.describeTheme(both).Select(Function(t) t.name))
        Assert.Equal(recordTypeIds, client.describeLayout("Account", recordTypeIds).recordTypeMappings.Select(Function(m) m.recordTypeId))
        Assert.Contains("Contact", client.describeSoftphoneLayout().callTypes(0).sections.Select(Function(x) x.entityApiName))
        Assert.Equal(both, client.describeSearchLayouts(both).Select(Function(l) l.objectType))
        Assert.Contains(accountId.Substring(0, 3), client.describeSearchScopeOrder().Select(Function(o) o.keyPrefix))
        Assert.Equal(recordTypeIds, client.describeCompactLayouts("Account", recordTypeIds).recordTypeCompactLayoutMappings.Select(Function(m) m.recordTypeId))
        Assert.Equal(pages, client.describeApprovalLayout("Account", pages).Select(Function(l) l.name))
        Assert.Contains("Contact", client.describeTabs()(0).tabs.Select(Function(t) t.sobjectName))
    End Sub

    <Fact>
    Public Sub Replicate()
        ' The window starts one second early so a record created right away is not lost to
        ' timestamp rounding or to a small clock difference between test and server.
        Dim start = Date.UtcNow.AddSeconds(-1)
        Dim ids = Create(Accounts(tag, 3))
        client.delete(ids.Skip(1).ToArray())
        Dim updated = client.getUpdated("Account", start, Date.UtcNow.AddMinutes(1))
        Assert.Contains(ids(0), updated.ids)
        ' A deleted record must not be reported as updated, even though it was created inside the
        ' window.
        Assert.DoesNotContain(ids(1), updated.ids)
        Dim deleted = client.getDeleted("Account", start, Date.UtcNow.AddMinutes(1))
        ' Intersect keeps only this test's ids, because records deleted by other tests in the same
        ' window may also be listed.
        Assert.Equal(ids.Skip(1), deleted.deletedRecords.Select(Function(d) d.id).Intersect(ids))
    End Sub

    <Fact>
    Public Sub WorkOnRecords()
        Dim leads = Create({1, 2}.Select(Function(i) New Lead With {.LastName = "L" & i, .Company = tag & i}).ToArray())
        ' The second request sets doNotCreateOpportunity, so only the first result should carry an
        ' opportunityId.
        Dim converted = client.convertLead({New LeadConvert With {.leadId = leads(0)}, New LeadConvert With {.leadId = leads(1), .doNotCreateOpportunity = True}})
        Assert.Equal(leads, converted.Select(Function(r) r.leadId))
        Assert.NotNull(converted(0).opportunityId)
        Assert.Null(converted(1).opportunityId)
        Dim accounts = converted.Select(Function(r) r.accountId).ToArray()
        ' Each Lead names a Company, so the new Accounts are expected to take tag1 and tag2 as
        ' names rather than the person's name.
        Assert.Equal({tag & 1, tag & 2}, Names(client.retrieve("Name", "Account", accounts)))
        ' ProcessSubmitRequest objects make the server open a Pending instance for each account;
        ' the workitem id each one returns is the handle needed to decide it below.
        Dim submitted = client.process(accounts.Select(Function(x) New ProcessSubmitRequest With {.objectId = x}).ToArray())
        Assert.Equal({"Pending", "Pending"}, submitted.Select(Function(r) r.instanceStatus))
        Dim decided = client.process({
            New ProcessWorkitemRequest With {.workitemId = submitted(0).newWorkitemIds(0), .action = "Approve"},
            New ProcessWorkitemRequest With {.workitemId = submitted(1).newWorkitemIds(0), .action = "Reject"}})
        ' "Approve" and "Reject" map to the Approved and Rejected statuses, and entityId points
        ' back at the submitted account.
        Assert.Equal({"Approved", "Rejected"}, decided.Select(Function(r) r.instanceStatus))
        Assert.Equal(accounts, decided.Select(Function(r) r.entityId))
    End Sub

    <Fact>
    Public Sub Email()
        Dim sent = client.sendEmail({
            New SingleEmailMessage With {.toAddresses = {"a@example.com"}, .subject = tag, .plainTextBody = "1"},
            New SingleEmailMessage With {.ccAddresses = {"b@example.com", "c@example.com"}, .subject = tag, .plainTextBody = "2"},
            New SingleEmailMessage With {.subject = tag, .plainTextBody = "3"}})
        ' The third message has no to, cc, bcc or target, so it alone must fail.
        Assert.Equal({True, True, False}, sent.Select(Function(r) r.success))
        Dim ids = Create(New Contact With {.LastName = tag, .Email = "d@example.com"}, Accounts(tag, 1)(0))
        ' The contact has an Email and succeeds. The account has no address field and gives
        ' REQUIRED_FIELD_MISSING. The last id belongs to no record created here and gives
        ' INVALID_ID_FIELD.
        Dim byId = client.sendEmailMessage({ids(0), ids(1), "001000000000000AAA"})
        Assert.True(byId(0).success)
        Assert.Equal({"REQUIRED_FIELD_MISSING", "INVALID_ID_FIELD"}, byId.Skip(1).Select(Function(r) r.errors(0).statusCode.ToString()))
    End Sub

    <Fact>
    Public Sub AccountAndClock()
        Dim before = Date.UtcNow.AddSeconds(-1)
        ' The timestamp is converted to UTC first because the deserialized DateTime may not be
        ' UTC. The one-second slack on both sides covers rounding.
        Assert.InRange(client.getServerTimestamp().timestamp.ToUniversalTime(), before, Date.UtcNow.AddSeconds(1))
        Dim userId = client.getUserInfo().userId
        Dim other As New SFDCService.SforceService With {.Url = fx.Endpoint}
        Try
            ' Each login through the other client checks that the password just set is the one
            ' that now works.
            client.setPassword(userId, tag)
            Assert.Equal(userId, other.login(fx.Username, tag).userId)
            Dim reset = client.resetPassword(userId).password
            Assert.NotEqual(tag, reset)
            Assert.Equal(userId, other.login(fx.Username, reset).userId)
        Finally
            ' The fixture's password is put back even when an assertion fails, because every later
            ' login in the collection uses it.
            client.setPassword(userId, fx.Password)
        End Try
    End Sub

    <Fact>
    Public Sub QuickActions()
        Dim accountId = Create(Accounts(tag, 1))(0)
        Create(New Contact With {.LastName = tag})
        Dim described = client.describeQuickActions({"NewAccount", "Account.NewContact"})
        Assert.Equal({"Account", "Contact"}, described.Select(Function(d) d.targetSobjectType))
        Assert.Contains("Account.NewContact", client.describeAvailableQuickActions("Account").Select(Function(x) x.name))
        ' The second name is made up with the tag, so its template must come back with success
        ' False while the first is still filled.
        Dim templates = client.retrieveQuickActionTemplates({"Account.NewContact", "NewLeadX" & tag}, accountId)
        Assert.Equal(accountId, CType(templates(0).defaultValues, Contact).AccountId)
        Assert.False(templates(1).success)
        Dim performed = client.performQuickActions({
            New PerformQuickActionRequest With {.quickActionName = "NewAccount", .records = Accounts(tag & "x", 1)},
            New PerformQuickActionRequest With {.quickActionName = "NewAccount", .records = Accounts(tag & "y", 2)}})
        ' The first request carries one record and the second carries two, so the flattened ids
        ' give three names in request order.
        Assert.Equal({tag & "x-1", tag & "y-1", tag & "y-2"}, Names(client.retrieve("Name", "Account", performed.SelectMany(Function(r) r.ids).ToArray())))
    End Sub

    <Fact>
    Public Sub Faults()
        AssertFault("INVALID_LOGIN", Sub() Call New SFDCService.SforceService With {.Url = fx.Endpoint}.login(fx.Username, fx.Password & "x"))
        AssertFault("MALFORMED_QUERY", Sub() client.query("SELECT FROM Account"))
        AssertFault("INVALID_TYPE", Sub() client.describeSObject("No" & tag))
        AssertFault("INVALID_QUERY_LOCATOR", Sub() client.queryMore(tag))
        Dim other = LoginSforceService(fx)
        ' client ends the other session and then its own, so both must be refused afterwards, and
        ' so must a session id that was never issued.
        client.invalidateSessions({other.SessionHeaderValue.sessionId})
        client.logout()
        AssertFault("INVALID_SESSION_ID", Sub() client.getUserInfo())
        AssertFault("INVALID_SESSION_ID", Sub() other.getUserInfo())
        other.SessionHeaderValue.sessionId = tag
        AssertFault("INVALID_SESSION_ID", Sub() other.getUserInfo())
    End Sub

    <Fact>
    Public Sub RecordErrors_UnknownIds()
        Dim ids = Create(Accounts(tag, 2))
        client.delete({ids(1)})
        Dim unknown = "001000000000000AAA"
        Dim updated = client.update({New Account With {.Id = unknown}, New Account With {.Id = ids(1)}, New Account With {.Id = ids(0)}})
        ' A bad record does not fail the whole call: an unknown id and a deleted one fail with
        ' their own codes, while the live third record is still updated.
        Assert.Equal({"INVALID_ID_FIELD", "ENTITY_IS_DELETED"}, updated.Take(2).Select(Function(r) r.errors(0).statusCode.ToString()))
        Assert.True(updated(2).success)
        Dim deleted = client.delete({unknown, ids(1)})
        Assert.Equal({"INVALID_ID_FIELD", "ENTITY_IS_DELETED"}, deleted.Select(Function(r) r.errors(0).statusCode.ToString()))
        ' Both undeletes fail: the first id is unknown, and ids(0) was never deleted.
        Assert.Equal({False, False}, client.undelete({unknown, ids(0)}).Select(Function(r) r.success))
        Assert.Equal({Nothing, Nothing}, client.retrieve("Name", "Account", {unknown, ids(1)}))
        ' A bare sObject names no type, so create reports INVALID_TYPE instead of throwing.
        Assert.Equal("INVALID_TYPE", client.create({New sObject()})(0).errors(0).statusCode.ToString())
    End Sub

    ''' <summary>Every xxxAsync raises its own xxxCompleted with the caller's state;
    ''' Result holds the answer, or throws where the call failed.</summary>
    <Fact>
    Public Async Function EventBasedAsync() As Threading.Tasks.Task
        Dim made = CType(Await Raise(client, "create", {Accounts(tag, 2)}), SFDCService.createCompletedEventArgs).Result
        Dim back = CType(Await Raise(client, "retrieve", {"Name", "Account", made.Select(Function(r) r.id).ToArray()}), SFDCService.retrieveCompletedEventArgs).Result
        Assert.Equal({tag & "-1", tag & "-2"}, Names(back))
        Dim failed = CType(Await Raise(client, "query", {"SELECT FROM " & tag}), SFDCService.queryCompletedEventArgs)
        ' Reading Result on failed event args throws a TargetInvocationException that wraps the
        ' SoapException, whose message starts with the fault code.
        Assert.StartsWith("MALFORMED_QUERY:", Assert.ThrowsAny(Of Exception)(Function() failed.Result).InnerException.Message)
        ' Only overloads whose last parameter is userState are taken. Sorting on the Boolean puts
        ' logoutAsync last, since False sorts before True, so every other call still runs on a
        ' live session.
        Dim operations = GetType(SFDCService.SforceService).GetMethods().Where(Function(m) m.Name.EndsWith("Async") AndAlso m.GetParameters().LastOrDefault()?.Name = "userState").
            OrderBy(Function(m) m.Name = "logoutAsync").Select(Function(m) m.Name.Substring(0, m.Name.Length - 5)).ToList()
        Assert.Equal(45, operations.Count)
        For Each name In operations
            Dim parameters = GetType(SFDCService.SforceService).GetMethod(name).GetParameters()
            ' Each parameter gets its type's default: zero-like values for value types and Nothing
            ' for the rest. Many calls may fail, so the loop checks only how an answer or fault
            ' arrives.
            Dim e = Await Raise(client, name, parameters.Select(Function(p) If(p.ParameterType.IsValueType, Activator.CreateInstance(p.ParameterType), Nothing)).ToArray())
            Dim resultProperty = e.GetType().GetProperty("Result")
            ' Operations without a Result property have nothing to return, so they must finish
            ' without an error.
            If resultProperty Is Nothing Then
                Assert.Null(e.Error)
            ElseIf e.Error Is Nothing Then
                resultProperty.GetValue(e)
            Else
                Assert.IsAssignableFrom(Of Web.Services.Protocols.SoapException)(e.Error)
                ' GetValue through reflection adds another TargetInvocationException around the
                ' one Result throws, so the error itself sits two levels down.
                Assert.Same(e.Error, Assert.Throws(Of Reflection.TargetInvocationException)(Function() resultProperty.GetValue(e)).InnerException.InnerException)
            End If
        Next
    End Function

    ''' <summary>Calls name & "Async" with the arguments and a fresh userState; the event
    ''' args of the name & "Completed" event it raises, checked to carry that state.</summary>
    Private Shared Async Function Raise(client As SFDCService.SforceService, name As String, args As Object()) As Threading.Tasks.Task(Of AsyncCompletedEventArgs)
        Dim catcher As New Catcher()
        Dim ev = GetType(SFDCService.SforceService).GetEvent(name & "Completed")
        ' The specific completed-args types derive from AsyncCompletedEventArgs, so
        ' Catcher.OnCompleted can be bound to each event's own handler type.
        Dim handler = [Delegate].CreateDelegate(ev.EventHandlerType, catcher, GetType(Catcher).GetMethod(NameOf(Catcher.OnCompleted)))
        ev.AddEventHandler(client, handler)
        Dim state As New Object()
        Try
            ' The overload with one more parameter than args is the one that takes userState.
            GetType(SFDCService.SforceService).GetMethods().Single(Function(m) m.Name = name & "Async" AndAlso m.GetParameters().Length = args.Length + 1).
                Invoke(client, args.Concat({state}).ToArray())
            ' Waits at most 10 seconds; if the delay wins, WhenAny returns the delay task and the
            ' Same check fails.
            Assert.Same(catcher.Done.Task, Await Threading.Tasks.Task.WhenAny(catcher.Done.Task, Threading.Tasks.Task.Delay(10000)))
        Finally
            ' The handler is removed even on failure, so a later call never completes this
            ' catcher.
            ev.RemoveEventHandler(client, handler)
        End Try
        Dim e = catcher.Done.Task.Result
        ' A matching UserState shows that the event belongs to this call and not to an earlier
        ' one.
        Assert.Same(state, e.UserState)
        Return e
    End Function

    Private Class Catcher
        Public ReadOnly Done As New TaskCompletionSource(Of AsyncCompletedEventArgs)()
        Public Sub OnCompleted(sender As Object, e As AsyncCompletedEventArgs)
            ' TrySetResult ignores any later raise instead of throwing on a completed source.
            Done.TrySetResult(e)
        End Sub
    End Class

    ''' <summary>SforceServiceCompressed sends gzip bodies and takes gzip answers.</summary>
    <Fact>
    Public Async Function Compression() As Threading.Tasks.Task
        Dim compressed = LoginSforceService(Of Watched)(fx)
        compressed.Timeout = 10000
        compressed.SendCompressedRequest = True
        compressed.AcceptCompressedResponse = True
        compressed.create(Accounts(tag, 2))
        Dim soql = "SELECT Name FROM Account WHERE Industry = '" & tag & "' ORDER BY Name"
        Assert.Equal({tag & "-1", tag & "-2"}, Names(compressed.query(soql).records))
        Assert.Equal({tag & "-1", tag & "-2"}, Names(CType(Await Raise(compressed, "query", {soql}), SFDCService.queryCompletedEventArgs).Result.records))
        compressed.SendCompressedRequest = False
        compressed.AcceptCompressedResponse = False
        Assert.Equal(2, compressed.query("SELECT Name FROM Account WHERE Industry = '" & tag & "'").size)
        ' The first entry comes from a call LoginSforceService makes before compression is
        ' switched on. The asynchronous query adds no entry, because Watched overrides only the
        ' synchronous GetWebResponse overload and async calls use the one that takes an
        ' IAsyncResult. The last query runs with compression off again.
        Assert.Equal({"|", "gzip|gzip, deflate", "gzip|gzip, deflate", "|"}, compressed.Seen)
    End Function

    ''' <summary>Notes the Content-Encoding and Accept-Encoding each call was sent with (the
    ''' stand-in answers gzip to the latter; Mono drops the answer's header once it unzips).</summary>
    Private Class Watched
        Inherits SFDCService.SforceServiceCompressed
        Public ReadOnly Seen As New List(Of String)()
        Protected Overrides Function GetWebResponse(request As WebRequest) As WebResponse
            Dim response = MyBase.GetWebResponse(request)
            ' Reads the headers from the request after the response arrives, so each entry shows
            ' how that call was sent, not what came back.
            Seen.Add(request.Headers("Content-Encoding") & "|" & request.Headers("Accept-Encoding"))
            Return response
        End Function
    End Class
End Class
