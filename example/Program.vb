' The start: signs in to the platform's SOAP endpoint with each client, creates two records,
' queries them, updates one, deletes both, and prints what each call returned.
' Usage: mono Example.exe <endpoint url> <username> <password>
Module Program

    ''' <summary>
    ''' Returns 2 as the exit code when fewer than three arguments are given and 0 after both runs;
    ''' an exception thrown in either run ends the program before Return 0 is reached.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.WriteLine("usage: Example.exe <endpoint url> <username> <password>")
            Return 2
        End If
        ' Both runs sign in with the same three arguments, one after the other, so the ASMX run
        ' starts only after the WCF run has created, renamed and deleted its records.
        RunWcf(args(0), args(1), args(2))
        RunAsmx(args(0), args(1), args(2))
        Return 0
    End Function

    ''' <summary>
    ''' A new array is built on each call, so each run creates its own two Account records.
    ''' </summary>
    Private Function NewAccounts() As sObject()
        Return New sObject() {New Account With {.Name = "Example One"}, New Account With {.Name = "Example Two"}}
    End Function

    ' SFDCServicesForce's WCF client, with a BasicHttpBinding and no config file.
    Private Sub RunWcf(url As String, username As String, password As String)
        Console.WriteLine("== WCF client (SoapClient)")
        Dim client As New SoapClient(New BasicHttpBinding(), New EndpointAddress(url))
        Dim login As LoginResult = client.login(Nothing, username, password)
        Console.WriteLine("login: userId {0}, serverUrl {1}", login.userId, login.serverUrl)
        ' Every call after login goes to the serverUrl that login returned, so a second client is
        ' built for that address, and the session header carries the login's sessionId.
        client = New SoapClient(New BasicHttpBinding(), New EndpointAddress(login.serverUrl))
        Dim session As New SessionHeader With {.sessionId = login.sessionId}
        ' These start as Nothing and are read after the calls, so create, update and delete must
        ' fill them in; saved is reused for the update results.
        Dim limits As LimitInfo() = Nothing
        Dim saved As SaveResult() = Nothing
        client.create(session, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, NewAccounts(), limits, saved)
        PrintSaved("create", saved)
        Dim found As QueryResult = Nothing
        client.query(session, Nothing, Nothing, Nothing, "SELECT Id, Name FROM Account", found)
        PrintQuery(found)
        ' saved(0) still holds the first create result here, because update has not yet run.
        Dim changed As sObject() = {New Account With {.Id = saved(0).id, .Name = "Example One, renamed"}}
        client.update(session, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, changed, limits, saved)
        PrintSaved("update", saved)
        Dim deleted As DeleteResult() = Nothing
        ' Deletes by the ids of all records the query returned, not only the two created above.
        client.delete(session, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Ids(found), limits, deleted)
        For Each d As DeleteResult In deleted
            Console.WriteLine("delete: {0} success={1}", d.id, d.success)
        Next
    End Sub

    ' SFDCService's ASMX client: Url from the command line, then the serverUrl that login returns.
    Private Sub RunAsmx(url As String, username As String, password As String)
        Console.WriteLine("== ASMX client (SforceService)")
        Dim service As New SFDCService.SforceService With {.Url = url}
        Dim login As LoginResult = service.login(username, password)
        Console.WriteLine("login: userId {0}, serverUrl {1}", login.userId, login.serverUrl)
        ' Set after login so that create, query, update and delete go to the returned serverUrl
        ' with the session header attached.
        service.Url = login.serverUrl
        service.SessionHeaderValue = New SFDCService.SessionHeader With {.sessionId = login.sessionId}
        Dim saved As SaveResult() = service.create(NewAccounts())
        PrintSaved("create", saved)
        Dim found As QueryResult = service.query("SELECT Id, Name FROM Account")
        PrintQuery(found)
        PrintSaved("update", service.update(New sObject() {New Account With {.Id = saved(0).id, .Name = "Example One, renamed"}}))
        For Each d As DeleteResult In service.delete(Ids(found))
            Console.WriteLine("delete: {0} success={1}", d.id, d.success)
        Next
    End Sub

    Private Sub PrintSaved(operation As String, results As SaveResult())
        For Each r As SaveResult In results
            Console.WriteLine("{0}: {1} success={2}", operation, r.id, r.success)
        Next
    End Sub

    Private Sub PrintQuery(result As QueryResult)
        Console.WriteLine("query: {0} record(s)", result.size)
        For Each record As Account In result.records
            Console.WriteLine("  {0} {1}", record.Id, record.Name)
        Next
    End Sub

    Private Function Ids(result As QueryResult) As String()
        Return result.records.Select(Function(r) r.Id).ToArray()
    End Function
End Module
