' Stand-in for the CRM platform's SOAP server; it is not part of the client libraries.
' This file: work on records (convertLead, process), email and performQuickActions.

Partial Public Class StandInServer

    Private Function LiveOf(id As String, type As String) As StoredRecord
        Dim r = Find(id)
        If r Is Nothing OrElse r.Deleted OrElse Not String.Equals(r.Type, type, StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Return r
    End Function

    ''' <summary>Makes an Account (or uses the one named), a Contact (or uses the one named)
    ''' and, unless told not to, an Opportunity from each Lead, and marks the Lead converted.</summary>
    Private Function ConvertLead(op As XElement) As Object
        Dim results As New List(Of XElement)()
        ' Unlike the platform's convertLead, which requires convertedStatus on each LeadConvert,
        ' this stub accepts a request without one and then leaves the Lead's Status unchanged.
        For Each request In Children(op, "leadConverts")
            Dim leadId = Arg(request, "leadId")
            Dim lead = LiveOf(leadId, "Lead")
            Dim accountId = Arg(request, "accountId")
            Dim contactId = Arg(request, "contactId")
            Dim failure As String() = Nothing
            If lead Is Nothing Then
                failure = {"INVALID_ID_FIELD", "No live Lead with id " & leadId}
            ElseIf lead.Value("IsConverted") = "true" Then
                failure = {"INVALID_STATUS", "The Lead " & lead.Id & " is already converted"}
            ElseIf accountId IsNot Nothing AndAlso LiveOf(accountId, "Account") Is Nothing Then
                failure = {"INVALID_CROSS_REFERENCE_KEY", "No live Account with id " & accountId}
            ElseIf contactId IsNot Nothing AndAlso LiveOf(contactId, "Contact") Is Nothing Then
                failure = {"INVALID_CROSS_REFERENCE_KEY", "No live Contact with id " & contactId}
            End If
            If failure IsNot Nothing Then
                results.Add(Obj("result", Obj("leadId", leadId), Obj("success", False), ErrorXml("errors", failure(0), failure(1))))
                Continue For
            End If
            Dim personName = String.Join(" ", {lead.Value("FirstName"), lead.Value("LastName")}.Where(Function(s) Not String.IsNullOrEmpty(s)))
            Dim ownerId = Arg(request, "ownerId")
            Dim account = If(accountId Is Nothing, Nothing, LiveOf(accountId, "Account"))
            If account Is Nothing Then
                account = Insert("Account", Nothing)
                account.SetValue("Name", If(lead.Value("Company"), personName))
                If ownerId IsNot Nothing Then account.SetValue("OwnerId", ownerId)
            End If
            Dim contact = If(contactId Is Nothing, Nothing, LiveOf(contactId, "Contact"))
            If contact Is Nothing Then
                contact = Insert("Contact", Nothing)
                For Each f In {"FirstName", "LastName", "Email", "Phone", "Title"}
                    If lead.Value(f) IsNot Nothing Then contact.SetValue(f, lead.Value(f))
                Next
                If ownerId IsNot Nothing Then contact.SetValue("OwnerId", ownerId)
            End If
            contact.SetValue("AccountId", account.Id)
            Dim opportunity As StoredRecord = Nothing
            If Not Flag(request, "doNotCreateOpportunity") Then
                opportunity = Insert("Opportunity", Nothing)
                opportunity.SetValue("Name", If(Arg(request, "opportunityName"), account.Value("Name")))
                opportunity.SetValue("AccountId", account.Id)
                If ownerId IsNot Nothing Then opportunity.SetValue("OwnerId", ownerId)
            End If
            lead.SetValue("IsConverted", "true")
            lead.SetValue("ConvertedAccountId", account.Id)
            lead.SetValue("ConvertedContactId", contact.Id)
            If opportunity IsNot Nothing Then lead.SetValue("ConvertedOpportunityId", opportunity.Id)
            lead.SetValue("ConvertedDate", XmlConvert.ToString(DateTime.UtcNow.Date, "yyyy-MM-dd"))
            If Arg(request, "convertedStatus") IsNot Nothing Then lead.SetValue("Status", Arg(request, "convertedStatus"))
            Touch(lead)
            results.Add(Obj("result",
                            Obj("accountId", account.Id),
                            Obj("contactId", contact.Id),
                            Obj("leadId", lead.Id),
                            If(opportunity Is Nothing, Nothing, Obj("opportunityId", opportunity.Id)),
                            Obj("success", True)))
        Next
        Return results
    End Function

    ''' <summary>A submit request opens a Pending ProcessInstance for its object with one
    ''' ProcessInstanceWorkitem; a workitem request approves, rejects or removes it.</summary>
    Private Function Process(op As XElement, session As Session) As Object
        Dim results As New List(Of XElement)()
        For Each request In Children(op, "actions")
            Dim kind = XsiType(request)
            If kind = "ProcessSubmitRequest" OrElse (kind Is Nothing AndAlso Child(request, "objectId") IsNot Nothing) Then
                results.Add(Submit(request, session))
            Else
                results.Add(Decide(request))
            End If
        Next
        Return results
    End Function

    Private Function Submit(request As XElement, session As Session) As XElement
        Dim objectId = Arg(request, "objectId")
        Dim target = Find(objectId)
        If target Is Nothing OrElse target.Deleted Then
            Return Obj("result", Obj("success", False), ErrorXml("errors", "INVALID_ID_FIELD", "No live record with id " & objectId))
        End If
        ' Any live record can enter a process here because the stub never looks for an approval
        ' process that applies to the object, whereas the platform fails such a submit with
        ' NO_APPLICABLE_PROCESS.
        If records.Any(Function(r) Not r.Deleted AndAlso r.Type = "ProcessInstance" AndAlso r.Value("TargetObjectId") = target.Id AndAlso r.Value("Status") = "Pending") Then
            Return Obj("result", Obj("entityId", target.Id), Obj("success", False), ErrorXml("errors", "ALREADY_IN_PROCESS", "The record " & target.Id & " is already in an approval process"))
        End If
        Dim approvers = Args(request, "nextApproverIds")
        If approvers.Count = 0 Then approvers.Add(session.User.Id)
        Dim instance = Insert("ProcessInstance", Nothing)
        instance.SetValue("TargetObjectId", target.Id)
        instance.SetValue("Status", "Pending")
        If Arg(request, "comments") IsNot Nothing Then instance.SetValue("Comments", Arg(request, "comments"))
        Dim workitem = Insert("ProcessInstanceWorkitem", Nothing)
        workitem.SetValue("ProcessInstanceId", instance.Id)
        workitem.SetValue("ActorId", approvers(0))
        Return Obj("result",
                   Many("actorIds", approvers),
                   Obj("entityId", target.Id),
                   Obj("instanceId", instance.Id),
                   Obj("instanceStatus", "Pending"),
                   Obj("newWorkitemIds", workitem.Id),
                   Obj("success", True))
    End Function

    Private Function Decide(request As XElement) As XElement
        Dim workitemId = Arg(request, "workitemId")
        Dim workitem = LiveOf(workitemId, "ProcessInstanceWorkitem")
        If workitem Is Nothing Then
            Return Obj("result", Obj("success", False), ErrorXml("errors", "INVALID_ID_FIELD", "No open workitem with id " & workitemId))
        End If
        Dim action = If(Arg(request, "action"), "")
        Dim status As String
        Select Case action.Trim().ToLowerInvariant()
            Case "approve" : status = "Approved"
            Case "reject" : status = "Rejected"
            Case "removed" : status = "Removed"
            Case Else
                Return Obj("result", Obj("success", False), ErrorXml("errors", "INVALID_OPERATION", "Unknown action '" & action & "'; use Approve, Reject or Removed"))
        End Select
        Dim instance = Find(workitem.Value("ProcessInstanceId"))
        instance.SetValue("Status", status)
        If Arg(request, "comments") IsNot Nothing Then instance.SetValue("Comments", Arg(request, "comments"))
        Touch(instance)
        MoveToBin(workitem)
        Return Obj("result",
                   Obj("entityId", instance.Value("TargetObjectId")),
                   Obj("instanceId", instance.Id),
                   Obj("instanceStatus", status),
                   Obj("success", True))
    End Function

    Private Shared Function EmailResult(recipients As Integer, message As String) As XElement
        If recipients > 0 Then Return Obj("result", Obj("success", True))
        Return Obj("result", Obj("success", False), ErrorXml("errors", "REQUIRED_FIELD_MISSING", message))
    End Function

    ''' <summary>One SendEmailResult per message: an error where it names no recipient.</summary>
    Private Function SendEmail(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each message In Children(op, "messages")
            Dim recipients = 0
            ' No mail is sent and no address is validated: the stub only counts non-blank
            ' recipient entries, while the platform delivers each message.
            For Each name In {"toAddresses", "ccAddresses", "bccAddresses", "targetObjectId", "targetObjectIds"}
                recipients += Args(message, name).Where(Function(v) v.Trim() <> "").Count()
            Next
            results.Add(EmailResult(recipients, "The message has no recipient"))
        Next
        Return results
    End Function

    ''' <summary>Sends the stored records named by id to their address (ToAddress, CcAddress,
    ''' BccAddress or Email): an error for an unknown id or a record with no address.</summary>
    Private Function SendEmailMessage(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each id In Args(op, "ids")
            Dim record = Find(id)
            If record Is Nothing OrElse record.Deleted Then
                results.Add(Obj("result", Obj("success", False), ErrorXml("errors", "INVALID_ID_FIELD", "No live record with id " & id)))
            Else
                ' Only these four fields are checked and nothing is delivered, whereas the
                ' platform sends each draft message named by id.
                Dim recipients = {"ToAddress", "CcAddress", "BccAddress", "Email"}.Where(Function(f) Not String.IsNullOrWhiteSpace(record.Value(f))).Count()
                results.Add(EmailResult(recipients, "The message " & record.Id & " has no ToAddress, CcAddress, BccAddress or Email"))
            End If
        Next
        Return results
    End Function

    ''' <summary>Creates the records each quick action request carries.</summary>
    Private Function PerformQuickActions(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each request In Children(op, "quickActions")
            Dim ids As New List(Of String)()
            Dim errors As New List(Of XElement)()
            For Each source In Children(request, "records")
                Dim record As StoredRecord = Nothing
                Dim failure = CreateOne(source, record)
                If failure Is Nothing Then ids.Add(record.Id) Else errors.Add(ErrorXml("errors", failure(0), failure(1)))
            Next
            If ids.Count = 0 AndAlso errors.Count = 0 Then
                errors.Add(ErrorXml("errors", "REQUIRED_FIELD_MISSING", "The quick action " & Arg(request, "quickActionName") & " carries no record"))
            End If
            results.Add(Obj("result", Obj("created", ids.Count > 0), errors, Many("ids", ids), Obj("success", errors.Count = 0)))
        Next
        Return results
    End Function

End Class
