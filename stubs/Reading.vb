' Stand-in for the CRM platform's SOAP server; it is not part of the client libraries.
' This file: reading records back (retrieve, query, queryAll, queryMore, search) and
' replication (getUpdated, getDeleted).

Friend Class QueryCursor
    Public Rows As List(Of StoredRecord)
    Public Fields As List(Of String)
    Public Position As Integer
    Public BatchSize As Integer
End Class

Partial Public Class StandInServer

    Private Const DefaultBatchSize As Integer = 500

    ''' <summary>
    ''' Accepts far less SOQL than the platform does: plain field names, one type, equality
    ''' conditions joined by AND, a single ORDER BY field and LIMIT; OR, other operators,
    ''' relationship fields, functions and OFFSET all end in MALFORMED_QUERY.
    ''' </summary>
    Private Shared ReadOnly QueryPattern As New Regex(
        "^\s*SELECT\s+(?<fields>.+?)\s+FROM\s+(?<type>\w+)(?:\s+WHERE\s+(?<where>.+?))?" &
        "(?:\s+ORDER\s+BY\s+(?<order>\w+)(?:\s+(?<dir>ASC|DESC))?)?(?:\s+LIMIT\s+(?<limit>\d+))?\s*$",
        RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    Private Shared ReadOnly WherePattern As New Regex(
        "^\s*(?:(?<field>\w+)\s*=\s*(?<value>'(?:[^'\\]|\\.)*'|[\w.:+-]+)\s*?(?:\s+AND\s+|\s*$))+$",
        RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    Private Shared ReadOnly SearchPattern As New Regex(
        "^\s*FIND\s*\{(?<text>[^}]*)\}(?:\s+RETURNING\s+(?<returning>.+?))?\s*$",
        RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    Private Shared ReadOnly ReturningPattern As New Regex("\G\s*(?<type>\w+)(?:\s*\((?<fields>[^)]*)\))?\s*(?:,|$)")
    Private Shared ReadOnly FieldPattern As New Regex("^\w+$")

    Private ReadOnly cursors As New Dictionary(Of String, QueryCursor)()
    Private cursorCount As Integer

    ''' <summary>An sObject element typed by xsi:type: Id, then the named fields it holds (all
    ''' of them when fields is Nothing) in ordinal order of their names.</summary>
    Friend Shared Function RecordXml(name As XName, record As StoredRecord, fields As IEnumerable(Of String)) As XElement
        Dim e = New XElement(name, New XAttribute(XsiNs + "type", "sf:" & record.Type), New XElement(ObjNs + "Id", record.Id))
        Dim values = If(fields Is Nothing, record.Fields.Values.ToList(),
                        fields.Where(Function(f) record.Fields.ContainsKey(f)).Select(Function(f) record.Fields(f)).Distinct().ToList())
        For Each v In values.OrderBy(Function(x) x.Name.LocalName, StringComparer.Ordinal)
            e.Add(New XElement(v))
        Next
        Return e
    End Function

    ''' <summary>Splits a comma-separated field list; Nothing when a name is not a plain field.</summary>
    Private Shared Function FieldList(text As String) As List(Of String)
        Dim fields = text.Split(","c).Select(Function(f) f.Trim()).ToList()
        If fields.Any(Function(f) Not FieldPattern.IsMatch(f)) Then Return Nothing
        Return fields
    End Function

    Private Function Retrieve(op As XElement) As Object
        Dim type = KnownType(Arg(op, "sObjectType"))
        Dim fields = FieldList(If(Arg(op, "fieldList"), ""))
        If fields Is Nothing Then Throw New SoapFault("INVALID_FIELD", "The field list '" & Arg(op, "fieldList") & "' does not name plain fields")
        Dim results As New List(Of XElement)()
        For Each id In Args(op, "ids")
            Dim record = Find(id)
            If record Is Nothing OrElse record.Deleted OrElse record.Type <> type Then
                results.Add(New XElement(EntNs + "result", New XAttribute(XsiNs + "nil", "true")))
            Else
                results.Add(RecordXml(EntNs + "result", record, fields))
            End If
        Next
        Return results
    End Function

    ''' <summary>query and queryAll: SELECT fields FROM Type [WHERE f = 'v' [AND ...]]
    ''' [ORDER BY f [ASC|DESC]] [LIMIT n]; queryAll also returns deleted records.</summary>
    Private Function Query(op As XElement, header As XElement, all As Boolean) As XElement
        Dim text = If(Arg(op, "queryString"), "")
        Dim m = QueryPattern.Match(text)
        If Not m.Success Then Throw New SoapFault("MALFORMED_QUERY", "unexpected token in '" & text & "'")
        Dim fields = FieldList(m.Groups("fields").Value)
        If fields Is Nothing Then Throw New SoapFault("MALFORMED_QUERY", "unexpected field list '" & m.Groups("fields").Value & "'")
        Dim conditions As New List(Of KeyValuePair(Of String, String))()
        If m.Groups("where").Success Then
            Dim w = WherePattern.Match(m.Groups("where").Value)
            If Not w.Success Then Throw New SoapFault("MALFORMED_QUERY", "unexpected condition '" & m.Groups("where").Value & "'")
            For i = 0 To w.Groups("field").Captures.Count - 1
                conditions.Add(New KeyValuePair(Of String, String)(w.Groups("field").Captures(i).Value, Literal(w.Groups("value").Captures(i).Value)))
            Next
        End If
        Dim type = KnownType(m.Groups("type").Value)
        Dim rows = records.Where(Function(r) r.Type = type AndAlso (all OrElse Not r.Deleted) AndAlso
                                     conditions.All(Function(c) String.Equals(r.Value(c.Key), c.Value, StringComparison.OrdinalIgnoreCase))).ToList()
        If m.Groups("order").Success Then
            Dim field = m.Groups("order").Value
            Dim ordered = rows.OrderBy(Function(r) r.Value(field), Comparer(Of String).Create(AddressOf CompareValues))
            If m.Groups("dir").Value.ToUpperInvariant() = "DESC" Then
                ordered = rows.OrderByDescending(Function(r) r.Value(field), Comparer(Of String).Create(AddressOf CompareValues))
            End If
            rows = ordered.ToList()
        End If
        If m.Groups("limit").Success Then rows = rows.Take(Integer.Parse(m.Groups("limit").Value)).ToList()
        Dim size = DefaultBatchSize
        Dim requested = HeaderValue(header, "QueryOptions", "batchSize")
        ' Mono's WCF client writes batchSizeField and batchSizeFieldSpecified
        Dim specified = If(HeaderValue(header, "QueryOptions", "batchSizeSpecified"), HeaderValue(header, "QueryOptions", "batchSizeFieldSpecified"))
        Dim asked As Integer
        ' Any positive batchSize is honoured exactly here, while the platform accepts 200 to 2000
        ' and treats the requested size as a hint, so its batches can differ.
        If requested IsNot Nothing AndAlso specified <> "false" AndAlso Integer.TryParse(requested, asked) AndAlso asked > 0 Then size = asked
        Dim cursor As New QueryCursor With {.Rows = rows, .Fields = fields, .BatchSize = size}
        Return NextBatch(Nothing, cursor)
    End Function

    Private Function QueryMore(op As XElement) As XElement
        Dim locator = If(Arg(op, "queryLocator"), "").Trim()
        Dim cursor As QueryCursor = Nothing
        If Not cursors.TryGetValue(locator, cursor) Then
            Throw New SoapFault("INVALID_QUERY_LOCATOR", "invalid query locator '" & locator & "'")
        End If
        Return NextBatch(locator, cursor)
    End Function

    ''' <summary>The next batch as a QueryResult; keeps the cursor under a locator while
    ''' records are left, drops it when done.</summary>
    Private Function NextBatch(locator As String, cursor As QueryCursor) As XElement
        Dim batch = cursor.Rows.Skip(cursor.Position).Take(cursor.BatchSize).ToList()
        cursor.Position += batch.Count
        Dim done = cursor.Position >= cursor.Rows.Count
        If done Then
            If locator IsNot Nothing Then cursors.Remove(locator)
            locator = Nothing
        ElseIf locator Is Nothing Then
            cursorCount += 1
            locator = KeyPrefix("QueryLocator") & cursorCount.ToString().PadLeft(12, "0"c) & "-" & cursor.BatchSize
            cursors.Add(locator, cursor)
        End If
        Return Obj("result",
                   Obj("done", done),
                   If(locator Is Nothing, Nothing, Obj("queryLocator", locator)),
                   batch.Select(Function(r) RecordXml(EntNs + "records", r, cursor.Fields)),
                   Obj("size", cursor.Rows.Count))
    End Function

    ''' <summary>A condition's value: quotes and escapes removed; a bare null is Nothing.</summary>
    Private Shared Function Literal(token As String) As String
        If token.StartsWith("'") Then Return Regex.Replace(token.Substring(1, token.Length - 2), "\\(.)", "$1")
        If token.Equals("null", StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Return token
    End Function

    ''' <summary>Numbers by value, other text without case; a missing value first.</summary>
    Private Shared Function CompareValues(a As String, b As String) As Integer
        If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, 0, 1) - If(b Is Nothing, 0, 1)
        Dim x, y As Double
        If Double.TryParse(a, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, x) AndAlso
           Double.TryParse(b, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, y) Then
            Return x.CompareTo(y)
        End If
        Return String.Compare(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>FIND {text} [RETURNING Type[(fields)], ...]: live records any of whose text
    ''' fields contains the text; without RETURNING from every type, with Id only.</summary>
    Private Function Search(op As XElement) As XElement
        Dim text = If(Arg(op, "searchString"), "")
        Dim m = SearchPattern.Match(text)
        If Not m.Success OrElse m.Groups("text").Value.Trim() = "" Then
            Throw New SoapFault("MALFORMED_SEARCH", "No search term found in '" & text & "'")
        End If
        Dim term = m.Groups("text").Value.Trim()
        Dim wanted As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        If m.Groups("returning").Success Then
            Dim rest = m.Groups("returning").Value
            Dim position = 0
            Do While position < rest.Length
                Dim clause = ReturningPattern.Match(rest, position)
                If Not clause.Success OrElse clause.Length = 0 Then Throw New SoapFault("MALFORMED_SEARCH", "unexpected RETURNING clause '" & rest & "'")
                Dim fields As New List(Of String)()
                If clause.Groups("fields").Success AndAlso clause.Groups("fields").Value.Trim() <> "" Then
                    fields = FieldList(clause.Groups("fields").Value)
                    If fields Is Nothing Then Throw New SoapFault("MALFORMED_SEARCH", "unexpected field list '" & clause.Groups("fields").Value & "'")
                End If
                wanted(clause.Groups("type").Value) = fields
                position = clause.Index + clause.Length
            Loop
        End If
        ' Matches a substring of any stored text value, without regard to case, over all live
        ' records, while the platform searches an index by words; SOSL clauses such as IN, LIMIT
        ' or WHERE inside RETURNING fail here with MALFORMED_SEARCH.
        Dim found = records.Where(Function(rec) Not rec.Deleted AndAlso (wanted.Count = 0 OrElse wanted.ContainsKey(rec.Type)) AndAlso
                                      rec.Fields.Values.Any(Function(v) Not v.HasElements AndAlso v.Value.IndexOf(term, StringComparison.OrdinalIgnoreCase) >= 0)).ToList()
        Return Obj("result",
                   found.Select(Function(rec) Obj("searchRecords",
                       RecordXml(EntNs + "record", rec, If(wanted.ContainsKey(rec.Type), wanted(rec.Type), New List(Of String)())))))
    End Function

    Private Shared Function DateArg(op As XElement, name As String) As DateTime
        Dim text = Arg(op, name)
        If text Is Nothing Then Throw New SoapFault("INVALID_REPLICATION_DATE", "No " & name & " given")
        Return XmlConvert.ToDateTime(text, XmlDateTimeSerializationMode.Utc)
    End Function

    Private Function GetUpdated(op As XElement) As XElement
        Dim type = KnownType(Arg(op, "sObjectType"))
        Dim first = DateArg(op, "startDate")
        Dim last = DateArg(op, "endDate")
        Dim ids = records.Where(Function(r) r.Type = type AndAlso Not r.Deleted AndAlso r.Modstamp >= first AndAlso r.Modstamp <= last).Select(Function(r) r.Id)
        Return Obj("result", Many("ids", ids), Obj("latestDateCovered", If(last < DateTime.UtcNow, last, DateTime.UtcNow)))
    End Function

    Private Function GetDeleted(op As XElement) As XElement
        Dim type = KnownType(Arg(op, "sObjectType"))
        Dim first = DateArg(op, "startDate")
        Dim last = DateArg(op, "endDate")
        Dim found = deletions.Where(Function(d) d.Item2 = type AndAlso d.Item3 >= first AndAlso d.Item3 <= last)
        Return Obj("result",
                   found.Select(Function(d) Obj("deletedRecords", Obj("deletedDate", d.Item3), Obj("id", d.Item1))),
                   Obj("earliestDateAvailable", startTime),
                   Obj("latestDateCovered", If(last < DateTime.UtcNow, last, DateTime.UtcNow)))
    End Function

End Class
