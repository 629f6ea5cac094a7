''' <summary>SFDCServicesForce's WCF client SoapClient against the stand-in.</summary>
<Collection("StandIn")>
Public Class SoapClientTests
    ''' <summary>
    ''' The shared fixture from the "StandIn" collection supplies the user name, password and
    ''' endpoint, and is handed to NewSoapClient whenever a test needs a second, separately
    ''' signed-in client.
    ''' </summary>
    Private ReadOnly fx As StandInFixture
    Private ReadOnly client As SoapClient
    ''' <summary>
    ''' LoginSoapClient fills this through its ByRef parameter in the constructor, and every request
    ''' below attaches it as its SessionHeader. xUnit builds a new instance per test, so each test
    ''' signs in on its own.
    ''' </summary>
    Private ReadOnly session As SessionHeader
    ''' <summary>
    ''' The "N" format gives 32 hex digits with no quotes or braces, so the tag is unique to this
    ''' instance and can go straight into names, query literals and passwords. Tests sharing one
    ''' server can then single out their own records, for example with WHERE Industry = tag.
    ''' </summary>
    Private ReadOnly tag As String = Guid.NewGuid().ToString("N")

    Public Sub New(fx As StandInFixture)
        Me.fx = fx
        client = LoginSoapClient(fx, session)
    End Sub

    ''' <summary>
    ''' Sends all records in one create call and fails the test unless every result succeeded, so
    ''' callers never get partial ids. Ids come back in result order, which callers index as if it
    ''' were input order.
    ''' </summary>
    Private Function Create(ParamArray records() As sObject) As String()
        Dim results = client.create(New createRequest With {.SessionHeader = session, .sObjects = records}).result
        Assert.All(results, Sub(r) Assert.True(r.success))
        Return results.Select(Function(r) r.id).ToArray()
    End Function

    ''' <summary>
    ''' The fields string is a comma-separated list. The result has one slot per id, in id order,
    ''' and tests below expect Nothing in slots for unknown, deleted or merged-away ids.
    ''' </summary>
    Private Function Retrieve(fields As String, type As String, ParamArray ids() As String) As sObject()
        Return client.retrieve(New retrieveRequest With {.SessionHeader = session, .fieldList = fields, .sObjectType = type, .ids = ids}).result
    End Function

    <Fact>
    Public Sub SignInAndOut()
        Dim other = NewSoapClient(fx)
        ' Two logins from a fresh client, apart from the instance's own session, make three live
        ' sessions for one user. The server must issue a distinct session id for each login.
        Dim logins = {1, 2}.Select(Function(i) other.login(New loginRequest With {.username = fx.Username, .password = fx.Password}).result).ToArray()
        Assert.Equal(fx.Endpoint, logins(0).serverUrl)
        Assert.Equal(fx.Username, logins(0).userInfo.userName)
        Assert.NotEqual(logins(0).sessionId, logins(1).sessionId)
        Dim info = client.getUserInfo(New getUserInfoRequest With {.SessionHeader = session}).result
        ' The instance's session and the fresh logins belong to the same user, so userId must
        ' match.
        Assert.Equal(logins(1).userId, info.userId)
        Assert.Equal(fx.Username, info.userName)
        ' Ends both fresh sessions and expects one success per id, in request order.
        Dim ended = client.invalidateSessions(New invalidateSessionsRequest With {.SessionHeader = session, .sessionIds = logins.Select(Function(l) l.sessionId).ToArray()}).result
        Assert.Equal({True, True}, ended.Select(Function(r) r.success))
        client.logout(session)
    End Sub

    <Fact>
    Public Sub ChangeRecords()
        ' Website is set to tag & i so that it can act as the external id in the upsert below.
        ' Descriptions are d1, d2 and d3.
        Dim ids = Create(Enumerable.Range(1, 3).Select(Function(i) New Account With {.Name = tag & i, .Description = "d" & i, .Website = tag & i}).ToArray())
        ' ids(0) is renamed and its Description cleared through fieldsToNull. ids(1) is only
        ' renamed, so its "d2" survives, as checked at 62.
        Dim updated = client.update(New updateRequest With {.SessionHeader = session, .sObjects = {
            New Account With {.Id = ids(0), .Name = tag & "A", .fieldsToNull = {"Description"}},
            New Account With {.Id = ids(1), .Name = tag & "B"}}}).result
        Assert.Equal(ids.Take(2), updated.Select(Function(r) r.id))
        ' Matching is on Website. tag & 3 matches the third created account, so it is updated
        ' (created False, id ids(2)). tag & 4 matches nothing, so a new record is created.
        Dim upserted = client.upsert(New upsertRequest With {.SessionHeader = session, .externalIDFieldName = "Website", .sObjects = {
            New Account With {.Website = tag & 3, .Name = tag & "C"},
            New Account With {.Website = tag & 4, .Name = tag & "D"}}}).result
        Assert.Equal({False, True}, upserted.Select(Function(r) r.created))
        Assert.Equal(ids(2), upserted(0).id)
        Dim newId = upserted(1).id
        ' ids(1) stays as master and gains Phone = tag while newId is merged into it and removed.
        ' mergedRecordIds must list exactly newId.
        Dim merged = client.merge(New mergeRequest1 With {.SessionHeader = session, .request = {
            New MergeRequest With {.masterRecord = New Account With {.Id = ids(1), .Phone = tag}, .recordToMergeIds = {newId}}}}).result
        Assert.Equal({newId}, merged(0).mergedRecordIds)
        ' Deleting and then undeleting ids(2) must leave it readable with name C, as checked at
        ' 60.
        Assert.True(client.delete(New deleteRequest With {.SessionHeader = session, .ids = {ids(2)}}).result.Single().success)
        Assert.True(client.undelete(New undeleteRequest With {.SessionHeader = session, .ids = {ids(2)}}).result.Single().success)
        ' newId is already gone through the merge, yet emptyRecycleBin must still report it by id.
        Assert.Equal(newId, client.emptyRecycleBin(New emptyRecycleBinRequest With {.SessionHeader = session, .ids = {newId}}).result.Single().id)
        ' Four ids in order. The first three must carry names A, B and C, and newId's slot must be
        ' Nothing after the merge and purge.
        Dim back = Retrieve("Name, Description, Phone", "Account", ids(0), ids(1), ids(2), newId)
        Assert.Equal({tag & "A", tag & "B", tag & "C"}, Names(back.Take(3)))
        Assert.Null(CType(back(0), Account).Description)
        Assert.Equal("d2", CType(back(1), Account).Description)
        Assert.Equal(tag, CType(back(1), Account).Phone)
        Assert.Null(back(3))
    End Sub

    <Fact>
    Public Sub ReadRecords()
        Dim ids = Create(Accounts(tag, 3))
        ' Filtering on Industry keeps other tests' accounts out. DESC ordering yields tag-3,
        ' tag-2, tag-1.
        Dim soql = "SELECT Id, Name FROM Account WHERE Industry = '" & tag & "' ORDER BY Name DESC"
        ' batchSizeSpecified must be True, or the generated proxy omits batchSize. A batch of 2
        ' splits the three rows into a first page that is not done and carries a queryLocator.
        Dim first = client.query(New queryRequest With {.SessionHeader = session, .QueryOptions = New QueryOptions With {.batchSize = 2, .batchSizeSpecified = True}, .queryString = soql}).result
        Assert.Equal({tag & "-3", tag & "-2"}, Names(first.records))
        Assert.False(first.done)
        ' The locator picks up after the first two rows, returning the last one and done = True.
        Dim rest = client.queryMore(New queryMoreRequest With {.SessionHeader = session, .queryLocator = first.queryLocator}).result
        Assert.Equal({tag & "-1"}, Names(rest.records))
        Assert.True(rest.done)
        client.delete(New deleteRequest With {.SessionHeader = session, .ids = {ids(0)}})
        ' queryAll counts deleted rows too, so the total stays 3 after tag-1 is deleted.
        Assert.Equal(3, client.queryAll(New queryAllRequest With {.SessionHeader = session, .queryString = soql}).result.size)
        ' retrieve follows id order, ascending here, unlike the query's DESC order.
        Assert.Equal({tag & "-2", tag & "-3"}, Names(Retrieve("Name", "Account", ids(1), ids(2))))
        Dim found = client.search(New searchRequest With {.SessionHeader = session, .searchString = "FIND {" & tag & "} RETURNING Account(Name)"}).result
        ' The search must return only the two remaining accounts, in id order, leaving out the
        ' deleted ids(0).
        Assert.Equal(ids.Skip(1), found.searchRecords.Select(Function(r) r.record.Id))
    End Sub

    <Fact>
    Public Sub Describe()
        ' The created Account supplies an id whose first three characters must equal Account's
        ' keyPrefix, at 93 and 108. The Contact gives Contact something to show in menus, themes
        ' and tabs.
        Dim accountId = Create(Accounts(tag, 1))(0)
        Create(New Contact With {.LastName = tag})
        Dim both = {"Account", "Contact"}
        Dim pages = {"P" & tag, "Q" & tag}
        ' describeLayout and describeCompactLayouts must echo these ids back in the same order.
        Dim recordTypeIds = {"012000000000001AAA", "012000000000002AAA"}
        Assert.Contains("Account", client.describeGlobal(New describeGlobalRequest With {.SessionHeader = session}).result.sobjects.Select(Function(o) o.name))
        Dim account = client.describeSObject(New describeSObjectRequest With {.SessionHeader = session, .sObjectType = "Account"}).result
        Assert.Equal(accountId.Substring(0, 3), account.keyPrefix)
        Assert.Contains("Industry", account.fields.Select(Function(f) f.name))
        ' Both describe calls return one entry per requested type, in request order.
        Assert.Equal(both, client.describeSObjects(New describeSObjectsRequest With {.SessionHeader = session, .sObjectType = both}).result.Select(Function(d) d.name))
        Assert.Equal(both, client.describeDataCategoryGroups(New describeDataCategoryGroupsRequest With {.SessionHeader = session, .sObjectType = both}).result.Select(Function(g) g.sobject))
        ' Group names are built as type & tag. The structures must come back under those names,
        ' and the Contact group, at index 1, must list LastName among its top categories.
        Dim pairs = both.Select(Function(t) New DataCategoryGroupSobjectTypePair With {.sobject = t, .dataCategoryGroupName = t & tag}).ToArray()
        Dim structures = client.describeDataCategoryGroupStructures(New describeDataCategoryGroupStructuresRequest With {.SessionHeader = session, .pairs = pairs}).result
        Assert.Equal(pairs.Select(Function(p) p.dataCategoryGroupName), structures.Select(Function(g) g.name))
        Assert.Contains("LastName", structures(1).topCategories.Select(Function(t) t.name))
        Assert.Equal(pages, client.describeFlexiPages(New describeFlexiPagesRequest With {.SessionHeader = session, .flexiPages = pages}).result.Select(Function(p) p.name))
        Assert.Contains("Contact", client.describeAppMenu(New describeAppMenuRequest With {.SessionHeader = session, .appMenuType = AppMenuType.AppSwitcher}).result.Select(Function(m) m.name))
        Assert.Contains("Contact", client.describeGlobalTheme(New describeGlobalThemeRequest With {.SessionHeader = session}).result.theme.Select(Function(t) t.name))
        Assert.Equal(both, client.describeTheme(New describeThemeRequest With {.SessionHeader = session, .sobjectType = both}).result.Select(Function(t) t.name))
        Assert.Equal(recordTypeIds, client.describeLayout(New describeLayoutRequest With {.SessionHeader = session, .sObjectType = "Account", .recordTypeIds = recordTypeIds}).result.recordTypeMappings.Select(Function(m) m.recordTypeId))
        Assert.Contains("Contact", client.describeSoftphoneLayout(New describeSoftphoneLayoutRequest With {.SessionHeader = session}).result.callTypes(0).sections.Select(Function(x) x.entityApiName))
        Assert.Equal(both, client.describeSearchLayouts(New describeSearchLayoutsRequest With {.SessionHeader = session, .sObjectType = both}).result.Select(Function(l) l.objectType))
        Assert.Contains(accountId.Substring(0, 3), client.describeSearchScopeOrder(New describeSearchScopeOrderRequest With {.SessionHeader = session}).result.Select(Function(o) o.keyPrefix))
        Assert.Equal(recordTypeIds, client.describeCompactLayouts(New describeCompactLayoutsRequest With {.SessionHeader = session, .sObjectType = "Account", .recordTypeIds = recordTypeIds}).result.recordTypeCompactLayoutMappings.Select(Function(m) m.recordTypeId))
        ' The approval process names reuse pages and must be echoed back in order.
        Assert.Equal(pages, client.describeApprovalLayout(New describeApprovalLayoutRequest With {.SessionHeader = session, .sObjectType = "Account", .approvalProcessNames = pages}).result.Select(Function(l) l.name))
        Assert.Contains("Contact", client.describeTabs(New describeTabsRequest With {.SessionHeader = session}).result(0).tabs.Select(Function(t) t.sobjectName))
    End Sub

    <Fact>
    Public Sub Replicate()
        ' start is a second before the creates, and each window ends a minute after the current
        ' time, so the creates and deletes fall well inside it.
        Dim start = Date.UtcNow.AddSeconds(-1)
        Dim ids = Create(Accounts(tag, 3))
        ' Only the second and third accounts are deleted, so ids(0) appears as updated only.
        client.delete(New deleteRequest With {.SessionHeader = session, .ids = ids.Skip(1).ToArray()})
        Dim updated = client.getUpdated(New getUpdatedRequest With {.SessionHeader = session, .sObjectType = "Account", .startDate = start, .endDate = Date.UtcNow.AddMinutes(1)}).result
        Assert.Contains(ids(0), updated.ids)
        Assert.DoesNotContain(ids(1), updated.ids)
        Dim deleted = client.getDeleted(New getDeletedRequest With {.SessionHeader = session, .sObjectType = "Account", .startDate = start, .endDate = Date.UtcNow.AddMinutes(1)}).result
        ' Intersect drops deletions made by other tests in the same window and keeps the server's
        ' order. That order must match ids(1), ids(2).
        Assert.Equal(ids.Skip(1), deleted.deletedRecords.Select(Function(d) d.id).Intersect(ids))
    End Sub

    <Fact>
    Public Sub WorkOnRecords()
        ' Each lead's Company becomes the name of the account created by its conversion, as
        ' checked at 136.
        Dim leads = Create({1, 2}.Select(Function(i) New Lead With {.LastName = "L" & i, .Company = tag & i}).ToArray())
        ' Only the second conversion sets doNotCreateOpportunity, so only the first result may
        ' carry an opportunityId.
        Dim converted = client.convertLead(New convertLeadRequest With {.SessionHeader = session, .leadConverts = {
            New LeadConvert With {.leadId = leads(0)},
            New LeadConvert With {.leadId = leads(1), .doNotCreateOpportunity = True}}}).result
        Assert.Equal(leads, converted.Select(Function(r) r.leadId))
        Assert.NotNull(converted(0).opportunityId)
        Assert.Null(converted(1).opportunityId)
        Dim accounts = converted.Select(Function(r) r.accountId).ToArray()
        Assert.Equal({tag & 1, tag & 2}, Names(Retrieve("Name", "Account", accounts)))
        ' One submit per converted account. Each result must be Pending and expose a new workitem,
        ' which the next call acts on.
        Dim submitted = client.process(New processRequest1 With {.SessionHeader = session, .actions = accounts.Select(Function(a) New ProcessSubmitRequest With {.objectId = a}).ToArray()}).result
        Assert.Equal({"Pending", "Pending"}, submitted.Select(Function(r) r.instanceStatus))
        ' The first workitem is approved and the second rejected. Results stay in request order,
        ' and entityId points back to the submitted accounts.
        Dim decided = client.process(New processRequest1 With {.SessionHeader = session, .actions = {
            New ProcessWorkitemRequest With {.workitemId = submitted(0).newWorkitemIds(0), .action = "Approve"},
            New ProcessWorkitemRequest With {.workitemId = submitted(1).newWorkitemIds(0), .action = "Reject"}}}).result
        Assert.Equal({"Approved", "Rejected"}, decided.Select(Function(r) r.instanceStatus))
        Assert.Equal(accounts, decided.Select(Function(r) r.entityId))
    End Sub

    <Fact>
    Public Sub Email()
        ' The three messages have a to recipient, cc recipients only, and no recipient at all.
        ' Only the third must fail.
        Dim sent = client.sendEmail(New sendEmailRequest With {.SessionHeader = session, .messages = {
            New SingleEmailMessage With {.toAddresses = {"a@example.com"}, .subject = tag, .plainTextBody = "1"},
            New SingleEmailMessage With {.ccAddresses = {"b@example.com", "c@example.com"}, .subject = tag, .plainTextBody = "2"},
            New SingleEmailMessage With {.subject = tag, .plainTextBody = "3"}}}).result
        Assert.Equal({True, True, False}, sent.Select(Function(r) r.success))
        ' The Contact has an email address; the Account does not. With the unknown id passed
        ' third, the three ids should give success, REQUIRED_FIELD_MISSING and INVALID_ID_FIELD in
        ' that order.
        Dim ids = Create(New Contact With {.LastName = tag, .Email = "d@example.com"}, Accounts(tag, 1)(0))
        Dim byId = client.sendEmailMessage(New sendEmailMessageRequest With {.SessionHeader = session, .ids = {ids(0), ids(1), "001000000000000AAA"}}).result
        Assert.True(byId(0).success)
        Assert.Equal({"REQUIRED_FIELD_MISSING", "INVALID_ID_FIELD"}, byId.Skip(1).Select(Function(r) r.errors(0).statusCode.ToString()))
    End Sub

    <Fact>
    Public Sub AccountAndClock()
        Dim before = Date.UtcNow.AddSeconds(-1)
        ' The server time, converted to UTC, must fall within one second either side of the local
        ' window around the call.
        Dim stamp = client.getServerTimestamp(New getServerTimestampRequest With {.SessionHeader = session}).result.timestamp.ToUniversalTime()
        Assert.InRange(stamp, before, Date.UtcNow.AddSeconds(1))
        Dim userId = client.getUserInfo(New getUserInfoRequest With {.SessionHeader = session}).result.userId
        Try
            ' Each check signs in from a fresh client with the new password. The instance's
            ' session must stay valid across the change, because the Finally block still uses it.
            client.setPassword(New setPasswordRequest With {.SessionHeader = session, .userId = userId, .password = tag})
            Assert.Equal(userId, NewSoapClient(fx).login(New loginRequest With {.username = fx.Username, .password = tag}).result.userId)
            ' resetPassword returns a generated password that must differ from the one just set
            ' and must work for a new login.
            Dim reset = client.resetPassword(New resetPasswordRequest With {.SessionHeader = session, .userId = userId}).result.password
            Assert.NotEqual(tag, reset)
            Assert.Equal(userId, NewSoapClient(fx).login(New loginRequest With {.username = fx.Username, .password = reset}).result.userId)
        Finally
            ' Restores the fixture's password even when an assert fails, because every other test
            ' signs in with fx.Password on the shared server.
            client.setPassword(New setPasswordRequest With {.SessionHeader = session, .userId = userId, .password = fx.Password})
        End Try
    End Sub

    <Fact>
    Public Sub QuickActions()
        Dim accountId = Create(Accounts(tag, 1))(0)
        Create(New Contact With {.LastName = tag})
        ' Results follow request order. The global NewAccount action targets Account, and
        ' Account.NewContact targets Contact.
        Dim described = client.describeQuickActions(New describeQuickActionsRequest With {.SessionHeader = session, .quickActions = {"NewAccount", "Account.NewContact"}}).result
        Assert.Equal({"Account", "Contact"}, described.Select(Function(d) d.targetSobjectType))
        Dim available = client.describeAvailableQuickActions(New describeAvailableQuickActionsRequest With {.SessionHeader = session, .contextType = "Account"}).result
        Assert.Contains("Account.NewContact", available.Select(Function(a) a.name))
        ' With the account as context, the NewContact template must prefill AccountId. The second
        ' name matches no action, so its template reports failure rather than raising a fault.
        Dim templates = client.retrieveQuickActionTemplates(New retrieveQuickActionTemplatesRequest With {.SessionHeader = session, .quickActionNames = {"Account.NewContact", "NewLeadX" & tag}, .contextId = accountId}).result
        Assert.Equal(accountId, CType(templates(0).defaultValues, Contact).AccountId)
        Assert.False(templates(1).success)
        ' The two actions carry one and two records. SelectMany flattens their ids in order,
        ' giving x-1, y-1, y-2.
        Dim performed = client.performQuickActions(New performQuickActionsRequest With {.SessionHeader = session, .quickActions = {
            New PerformQuickActionRequest With {.quickActionName = "NewAccount", .records = Accounts(tag & "x", 1)},
            New PerformQuickActionRequest With {.quickActionName = "NewAccount", .records = Accounts(tag & "y", 2)}}}).result
        Assert.Equal({tag & "x-1", tag & "y-1", tag & "y-2"}, Names(Retrieve("Name", "Account", performed.SelectMany(Function(r) r.ids).ToArray())))
    End Sub

    <Fact>
    Public Sub Faults()
        ' AssertFault requires the fault message to begin with the code followed by a colon.
        AssertFault("INVALID_LOGIN", Sub() NewSoapClient(fx).login(New loginRequest With {.username = fx.Username, .password = fx.Password & "x"}))
        AssertFault("MALFORMED_QUERY", Sub() client.query(New queryRequest With {.SessionHeader = session, .queryString = "SELECT FROM Account"}))
        AssertFault("INVALID_TYPE", Sub() client.describeSObject(New describeSObjectRequest With {.SessionHeader = session, .sObjectType = "No" & tag}))
        AssertFault("INVALID_QUERY_LOCATOR", Sub() client.queryMore(New queryMoreRequest With {.SessionHeader = session, .queryLocator = tag}))
        ' Three dead headers are produced in turn: other is invalidated, session is logged out,
        ' and a header carrying tag was never issued.
        Dim other As SessionHeader = Nothing
        LoginSoapClient(fx, other)
        client.invalidateSessions(New invalidateSessionsRequest With {.SessionHeader = session, .sessionIds = {other.sessionId}})
        client.logout(session)
        For Each dead In {session, other, New SessionHeader With {.sessionId = tag}}
            ' AssertFault runs the lambda at once, so each pass checks its own header. The client
            ' object stays usable even after its session has ended.
            AssertFault("INVALID_SESSION_ID", Sub() client.getUserInfo(New getUserInfoRequest With {.SessionHeader = dead}))
        Next
    End Sub

    <Fact>
    Public Sub RecordErrors_UnknownIds()
        Dim ids = Create(Accounts(tag, 2))
        client.delete(New deleteRequest With {.SessionHeader = session, .ids = {ids(1)}})
        Dim unknown = "001000000000000AAA"
        ' Update works per record, with no fault for the batch. The unknown id and the deleted id
        ' fail with their own codes, while ids(0) still succeeds.
        Dim updated = client.update(New updateRequest With {.SessionHeader = session, .sObjects = {New Account With {.Id = unknown}, New Account With {.Id = ids(1)}, New Account With {.Id = ids(0)}}}).result
        Assert.Equal({"INVALID_ID_FIELD", "ENTITY_IS_DELETED"}, updated.Take(2).Select(Function(r) r.errors(0).statusCode.ToString()))
        Assert.True(updated(2).success)
        Dim deleted = client.delete(New deleteRequest With {.SessionHeader = session, .ids = {unknown, ids(1)}}).result
        Assert.Equal({"INVALID_ID_FIELD", "ENTITY_IS_DELETED"}, deleted.Select(Function(r) r.errors(0).statusCode.ToString()))
        ' Undelete fails both for an id the server never issued and for ids(0), which was never
        ' deleted.
        Dim undeleted = client.undelete(New undeleteRequest With {.SessionHeader = session, .ids = {unknown, ids(0)}}).result
        Assert.Equal({False, False}, undeleted.Select(Function(r) r.success))
        ' Retrieve yields Nothing for both an unknown id and a deleted id.
        Assert.Equal({Nothing, Nothing}, Retrieve("Name", "Account", unknown, ids(1)))
        ' An sObject with no type is rejected per record with INVALID_TYPE, not with a SOAP fault.
        Dim untyped = client.create(New createRequest With {.SessionHeader = session, .sObjects = {New sObject()}}).result
        Assert.Equal("INVALID_TYPE", untyped(0).errors(0).statusCode.ToString())
    End Sub
End Class
