''' <summary>SFDCServicesForce's WCF client SoapClient against the stand-in.</summary>
<Collection("StandIn")>
Public Class SoapClientTests
    Private ReadOnly fx As StandInFixture
    Private ReadOnly c As SoapClient
    Private ReadOnly s As SessionHeader
    Private ReadOnly tag As String = Guid.NewGuid().ToString("N")

    Public Sub New(fx As StandInFixture)
        Me.fx = fx
        c = LoginW(fx, s)
    End Sub

    Private Function Create(ParamArray records() As sObject) As String()
        Dim results = c.create(New createRequest With {.SessionHeader = s, .sObjects = records}).result
        Assert.All(results, Sub(r) Assert.True(r.success))
        Return results.Select(Function(r) r.id).ToArray()
    End Function

    Private Function Retrieve(fields As String, type As String, ParamArray ids() As String) As sObject()
        Return c.retrieve(New retrieveRequest With {.SessionHeader = s, .fieldList = fields, .sObjectType = type, .ids = ids}).result
    End Function

    <Fact>
    Public Sub SignInAndOut()
        Dim other = NewSoapClient(fx)
        Dim logins = {1, 2}.Select(Function(i) other.login(New loginRequest With {.username = fx.Username, .password = fx.Password}).result).ToArray()
        Assert.Equal(fx.Endpoint, logins(0).serverUrl)
        Assert.Equal(fx.Username, logins(0).userInfo.userName)
        Assert.NotEqual(logins(0).sessionId, logins(1).sessionId)
        Dim info = c.getUserInfo(New getUserInfoRequest With {.SessionHeader = s}).result
        Assert.Equal(logins(1).userId, info.userId)
        Assert.Equal(fx.Username, info.userName)
        Dim ended = c.invalidateSessions(New invalidateSessionsRequest With {.SessionHeader = s, .sessionIds = logins.Select(Function(l) l.sessionId).ToArray()}).result
        Assert.Equal({True, True}, ended.Select(Function(r) r.success))
        c.logout(s)
    End Sub

    <Fact>
    Public Sub ChangeRecords()
        Dim ids = Create(Enumerable.Range(1, 3).Select(Function(i) New Account With {.Name = tag & i, .Description = "d" & i, .Website = tag & i}).ToArray())
        Dim updated = c.update(New updateRequest With {.SessionHeader = s, .sObjects = {
            New Account With {.Id = ids(0), .Name = tag & "A", .fieldsToNull = {"Description"}},
            New Account With {.Id = ids(1), .Name = tag & "B"}}}).result
        Assert.Equal(ids.Take(2), updated.Select(Function(r) r.id))
        Dim upserted = c.upsert(New upsertRequest With {.SessionHeader = s, .externalIDFieldName = "Website", .sObjects = {
            New Account With {.Website = tag & 3, .Name = tag & "C"},
            New Account With {.Website = tag & 4, .Name = tag & "D"}}}).result
        Assert.Equal({False, True}, upserted.Select(Function(r) r.created))
        Assert.Equal(ids(2), upserted(0).id)
        Dim newId = upserted(1).id
        Dim merged = c.merge(New mergeRequest1 With {.SessionHeader = s, .request = {
            New MergeRequest With {.masterRecord = New Account With {.Id = ids(1), .Phone = tag}, .recordToMergeIds = {newId}}}}).result
        Assert.Equal({newId}, merged(0).mergedRecordIds)
        Assert.True(c.delete(New deleteRequest With {.SessionHeader = s, .ids = {ids(2)}}).result.Single().success)
        Assert.True(c.undelete(New undeleteRequest With {.SessionHeader = s, .ids = {ids(2)}}).result.Single().success)
        Assert.Equal(newId, c.emptyRecycleBin(New emptyRecycleBinRequest With {.SessionHeader = s, .ids = {newId}}).result.Single().id)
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
        Dim soql = "SELECT Id, Name FROM Account WHERE Industry = '" & tag & "' ORDER BY Name DESC"
        Dim first = c.query(New queryRequest With {.SessionHeader = s, .QueryOptions = New QueryOptions With {.batchSize = 2, .batchSizeSpecified = True}, .queryString = soql}).result
        Assert.Equal({tag & "-3", tag & "-2"}, Names(first.records))
        Assert.False(first.done)
        Dim rest = c.queryMore(New queryMoreRequest With {.SessionHeader = s, .queryLocator = first.queryLocator}).result
        Assert.Equal({tag & "-1"}, Names(rest.records))
        Assert.True(rest.done)
        c.delete(New deleteRequest With {.SessionHeader = s, .ids = {ids(0)}})
        Assert.Equal(3, c.queryAll(New queryAllRequest With {.SessionHeader = s, .queryString = soql}).result.size)
        Assert.Equal({tag & "-2", tag & "-3"}, Names(Retrieve("Name", "Account", ids(1), ids(2))))
        Dim found = c.search(New searchRequest With {.SessionHeader = s, .searchString = "FIND {" & tag & "} RETURNING Account(Name)"}).result
        Assert.Equal(ids.Skip(1), found.searchRecords.Select(Function(r) r.record.Id))
    End Sub

    <Fact>
    Public Sub Describe()
        Dim accountId = Create(Accounts(tag, 1))(0)
        Create(New Contact With {.LastName = tag})
        Dim both = {"Account", "Contact"}
        Dim pages = {"P" & tag, "Q" & tag}
        Dim rt = {"012000000000001AAA", "012000000000002AAA"}
        Assert.Contains("Account", c.describeGlobal(New describeGlobalRequest With {.SessionHeader = s}).result.sobjects.Select(Function(o) o.name))
        Dim account = c.describeSObject(New describeSObjectRequest With {.SessionHeader = s, .sObjectType = "Account"}).result
        Assert.Equal(accountId.Substring(0, 3), account.keyPrefix)
        Assert.Contains("Industry", account.fields.Select(Function(f) f.name))
        Assert.Equal(both, c.describeSObjects(New describeSObjectsRequest With {.SessionHeader = s, .sObjectType = both}).result.Select(Function(d) d.name))
        Assert.Equal(both, c.describeDataCategoryGroups(New describeDataCategoryGroupsRequest With {.SessionHeader = s, .sObjectType = both}).result.Select(Function(g) g.sobject))
        Dim pairs = both.Select(Function(t) New DataCategoryGroupSobjectTypePair With {.sobject = t, .dataCategoryGroupName = t & tag}).ToArray()
        Dim structures = c.describeDataCategoryGroupStructures(New describeDataCategoryGroupStructuresRequest With {.SessionHeader = s, .pairs = pairs}).result
        Assert.Equal(pairs.Select(Function(p) p.dataCategoryGroupName), structures.Select(Function(g) g.name))
        Assert.Contains("LastName", structures(1).topCategories.Select(Function(t) t.name))
        Assert.Equal(pages, c.describeFlexiPages(New describeFlexiPagesRequest With {.SessionHeader = s, .flexiPages = pages}).result.Select(Function(p) p.name))
        Assert.Contains("Contact", c.describeAppMenu(New describeAppMenuRequest With {.SessionHeader = s, .appMenuType = AppMenuType.AppSwitcher}).result.Select(Function(m) m.name))
        Assert.Contains("Contact", c.describeGlobalTheme(New describeGlobalThemeRequest With {.SessionHeader = s}).result.theme.Select(Function(t) t.name))
        Assert.Equal(both, c.describeTheme(New describeThemeRequest With {.SessionHeader = s, .sobjectType = both}).result.Select(Function(t) t.name))
        Assert.Equal(rt, c.describeLayout(New describeLayoutRequest With {.SessionHeader = s, .sObjectType = "Account", .recordTypeIds = rt}).result.recordTypeMappings.Select(Function(m) m.recordTypeId))
        Assert.Contains("Contact", c.describeSoftphoneLayout(New describeSoftphoneLayoutRequest With {.SessionHeader = s}).result.callTypes(0).sections.Select(Function(x) x.entityApiName))
        Assert.Equal(both, c.describeSearchLayouts(New describeSearchLayoutsRequest With {.SessionHeader = s, .sObjectType = both}).result.Select(Function(l) l.objectType))
        Assert.Contains(accountId.Substring(0, 3), c.describeSearchScopeOrder(New describeSearchScopeOrderRequest With {.SessionHeader = s}).result.Select(Function(o) o.keyPrefix))
        Assert.Equal(rt, c.describeCompactLayouts(New describeCompactLayoutsRequest With {.SessionHeader = s, .sObjectType = "Account", .recordTypeIds = rt}).result.recordTypeCompactLayoutMappings.Select(Function(m) m.recordTypeId))
        Assert.Equal(pages, c.describeApprovalLayout(New describeApprovalLayoutRequest With {.SessionHeader = s, .sObjectType = "Account", .approvalProcessNames = pages}).result.Select(Function(l) l.name))
        Assert.Contains("Contact", c.describeTabs(New describeTabsRequest With {.SessionHeader = s}).result(0).tabs.Select(Function(t) t.sobjectName))
    End Sub

    <Fact>
    Public Sub Replicate()
        Dim start = Date.UtcNow.AddSeconds(-1)
        Dim ids = Create(Accounts(tag, 3))
        c.delete(New deleteRequest With {.SessionHeader = s, .ids = ids.Skip(1).ToArray()})
        Dim updated = c.getUpdated(New getUpdatedRequest With {.SessionHeader = s, .sObjectType = "Account", .startDate = start, .endDate = Date.UtcNow.AddMinutes(1)}).result
        Assert.Contains(ids(0), updated.ids)
        Assert.DoesNotContain(ids(1), updated.ids)
        Dim deleted = c.getDeleted(New getDeletedRequest With {.SessionHeader = s, .sObjectType = "Account", .startDate = start, .endDate = Date.UtcNow.AddMinutes(1)}).result
        Assert.Equal(ids.Skip(1), deleted.deletedRecords.Select(Function(d) d.id).Intersect(ids))
    End Sub

    <Fact>
    Public Sub WorkOnRecords()
        Dim leads = Create({1, 2}.Select(Function(i) New Lead With {.LastName = "L" & i, .Company = tag & i}).ToArray())
        Dim converted = c.convertLead(New convertLeadRequest With {.SessionHeader = s, .leadConverts = {
            New LeadConvert With {.leadId = leads(0)},
            New LeadConvert With {.leadId = leads(1), .doNotCreateOpportunity = True}}}).result
        Assert.Equal(leads, converted.Select(Function(r) r.leadId))
        Assert.NotNull(converted(0).opportunityId)
        Assert.Null(converted(1).opportunityId)
        Dim accounts = converted.Select(Function(r) r.accountId).ToArray()
        Assert.Equal({tag & 1, tag & 2}, Names(Retrieve("Name", "Account", accounts)))
        Dim submitted = c.process(New processRequest1 With {.SessionHeader = s, .actions = accounts.Select(Function(a) New ProcessSubmitRequest With {.objectId = a}).ToArray()}).result
        Assert.Equal({"Pending", "Pending"}, submitted.Select(Function(r) r.instanceStatus))
        Dim decided = c.process(New processRequest1 With {.SessionHeader = s, .actions = {
            New ProcessWorkitemRequest With {.workitemId = submitted(0).newWorkitemIds(0), .action = "Approve"},
            New ProcessWorkitemRequest With {.workitemId = submitted(1).newWorkitemIds(0), .action = "Reject"}}}).result
        Assert.Equal({"Approved", "Rejected"}, decided.Select(Function(r) r.instanceStatus))
        Assert.Equal(accounts, decided.Select(Function(r) r.entityId))
    End Sub

    <Fact>
    Public Sub Email()
        Dim sent = c.sendEmail(New sendEmailRequest With {.SessionHeader = s, .messages = {
            New SingleEmailMessage With {.toAddresses = {"a@example.com"}, .subject = tag, .plainTextBody = "1"},
            New SingleEmailMessage With {.ccAddresses = {"b@example.com", "c@example.com"}, .subject = tag, .plainTextBody = "2"},
            New SingleEmailMessage With {.subject = tag, .plainTextBody = "3"}}}).result
        Assert.Equal({True, True, False}, sent.Select(Function(r) r.success))
        Dim ids = Create(New Contact With {.LastName = tag, .Email = "d@example.com"}, Accounts(tag, 1)(0))
        Dim byId = c.sendEmailMessage(New sendEmailMessageRequest With {.SessionHeader = s, .ids = {ids(0), ids(1), "001000000000000AAA"}}).result
        Assert.True(byId(0).success)
        Assert.Equal({"REQUIRED_FIELD_MISSING", "INVALID_ID_FIELD"}, byId.Skip(1).Select(Function(r) r.errors(0).statusCode.ToString()))
    End Sub

    <Fact>
    Public Sub AccountAndClock()
        Dim before = Date.UtcNow.AddSeconds(-1)
        Dim stamp = c.getServerTimestamp(New getServerTimestampRequest With {.SessionHeader = s}).result.timestamp.ToUniversalTime()
        Assert.InRange(stamp, before, Date.UtcNow.AddSeconds(1))
        Dim userId = c.getUserInfo(New getUserInfoRequest With {.SessionHeader = s}).result.userId
        Try
            c.setPassword(New setPasswordRequest With {.SessionHeader = s, .userId = userId, .password = tag})
            Assert.Equal(userId, NewSoapClient(fx).login(New loginRequest With {.username = fx.Username, .password = tag}).result.userId)
            Dim reset = c.resetPassword(New resetPasswordRequest With {.SessionHeader = s, .userId = userId}).result.password
            Assert.NotEqual(tag, reset)
            Assert.Equal(userId, NewSoapClient(fx).login(New loginRequest With {.username = fx.Username, .password = reset}).result.userId)
        Finally
            c.setPassword(New setPasswordRequest With {.SessionHeader = s, .userId = userId, .password = fx.Password})
        End Try
    End Sub

    <Fact>
    Public Sub QuickActions()
        Dim accountId = Create(Accounts(tag, 1))(0)
        Create(New Contact With {.LastName = tag})
        Dim described = c.describeQuickActions(New describeQuickActionsRequest With {.SessionHeader = s, .quickActions = {"NewAccount", "Account.NewContact"}}).result
        Assert.Equal({"Account", "Contact"}, described.Select(Function(d) d.targetSobjectType))
        Dim available = c.describeAvailableQuickActions(New describeAvailableQuickActionsRequest With {.SessionHeader = s, .contextType = "Account"}).result
        Assert.Contains("Account.NewContact", available.Select(Function(a) a.name))
        Dim templates = c.retrieveQuickActionTemplates(New retrieveQuickActionTemplatesRequest With {.SessionHeader = s, .quickActionNames = {"Account.NewContact", "NewLeadX" & tag}, .contextId = accountId}).result
        Assert.Equal(accountId, CType(templates(0).defaultValues, Contact).AccountId)
        Assert.False(templates(1).success)
        Dim performed = c.performQuickActions(New performQuickActionsRequest With {.SessionHeader = s, .quickActions = {
            New PerformQuickActionRequest With {.quickActionName = "NewAccount", .records = Accounts(tag & "x", 1)},
            New PerformQuickActionRequest With {.quickActionName = "NewAccount", .records = Accounts(tag & "y", 2)}}}).result
        Assert.Equal({tag & "x-1", tag & "y-1", tag & "y-2"}, Names(Retrieve("Name", "Account", performed.SelectMany(Function(r) r.ids).ToArray())))
    End Sub

    <Fact>
    Public Sub Faults()
        AssertFault("INVALID_LOGIN", Sub() NewSoapClient(fx).login(New loginRequest With {.username = fx.Username, .password = fx.Password & "x"}))
        AssertFault("MALFORMED_QUERY", Sub() c.query(New queryRequest With {.SessionHeader = s, .queryString = "SELECT FROM Account"}))
        AssertFault("INVALID_TYPE", Sub() c.describeSObject(New describeSObjectRequest With {.SessionHeader = s, .sObjectType = "No" & tag}))
        AssertFault("INVALID_QUERY_LOCATOR", Sub() c.queryMore(New queryMoreRequest With {.SessionHeader = s, .queryLocator = tag}))
        Dim other As SessionHeader = Nothing
        LoginW(fx, other)
        c.invalidateSessions(New invalidateSessionsRequest With {.SessionHeader = s, .sessionIds = {other.sessionId}})
        c.logout(s)
        For Each dead In {s, other, New SessionHeader With {.sessionId = tag}}
            AssertFault("INVALID_SESSION_ID", Sub() c.getUserInfo(New getUserInfoRequest With {.SessionHeader = dead}))
        Next
    End Sub

    <Fact>
    Public Sub RecordErrors_UnknownIds()
        Dim ids = Create(Accounts(tag, 2))
        c.delete(New deleteRequest With {.SessionHeader = s, .ids = {ids(1)}})
        Dim unknown = "001000000000000AAA"
        Dim updated = c.update(New updateRequest With {.SessionHeader = s, .sObjects = {New Account With {.Id = unknown}, New Account With {.Id = ids(1)}, New Account With {.Id = ids(0)}}}).result
        Assert.Equal({"INVALID_ID_FIELD", "ENTITY_IS_DELETED"}, updated.Take(2).Select(Function(r) r.errors(0).statusCode.ToString()))
        Assert.True(updated(2).success)
        Dim deleted = c.delete(New deleteRequest With {.SessionHeader = s, .ids = {unknown, ids(1)}}).result
        Assert.Equal({"INVALID_ID_FIELD", "ENTITY_IS_DELETED"}, deleted.Select(Function(r) r.errors(0).statusCode.ToString()))
        Dim undeleted = c.undelete(New undeleteRequest With {.SessionHeader = s, .ids = {unknown, ids(0)}}).result
        Assert.Equal({False, False}, undeleted.Select(Function(r) r.success))
        Assert.Equal({Nothing, Nothing}, Retrieve("Name", "Account", unknown, ids(1)))
        Dim untyped = c.create(New createRequest With {.SessionHeader = s, .sObjects = {New sObject()}}).result
        Assert.Equal("INVALID_TYPE", untyped(0).errors(0).statusCode.ToString())
    End Sub
End Class
