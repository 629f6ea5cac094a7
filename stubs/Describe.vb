' Stand-in for the CRM platform's SOAP server; it is not part of the client libraries.
' This file: the describe calls and the quick action calls that describe. Everything is built
' from the types it holds records of and the field names seen on those records.

Partial Public Class StandInServer

    Private Shared ReadOnly SystemFields As String() = {"Id", "CreatedDate", "LastModifiedDate", "SystemModstamp"}

    ''' <summary>
    ''' In this stub, describeGlobal and the tab, theme and menu calls list only the names held in
    ''' its types dictionary, while the platform lists every object type the organization defines,
    ''' whether or not it has records.
    ''' </summary>
    Private Function TypeNames() As List(Of String)
        Return types.Values.OrderBy(Function(t) t, StringComparer.Ordinal).ToList()
    End Function

    Private Shared Function Label(name As String) As String
        If name.EndsWith("__c", StringComparison.OrdinalIgnoreCase) Then name = name.Substring(0, name.Length - 3)
        Return name.Replace("_", " ")
    End Function

    ''' <summary>Id, then every field name seen on the type's records, in ordinal order.</summary>
    Private Function FieldNames(type As String) As List(Of String)
        ' A field with no stored value on any record never appears here, unlike the platform's
        ' describe, which lists every defined field.
        Dim names As New SortedSet(Of String)(StringComparer.Ordinal)
        For Each r In records.Where(Function(x) x.Type = type)
            For Each v In r.Fields.Values
                If Not names.Any(Function(n) String.Equals(n, v.Name.LocalName, StringComparison.OrdinalIgnoreCase)) Then names.Add(v.Name.LocalName)
            Next
        Next
        Dim list As New List(Of String) From {"Id"}
        list.AddRange(names)
        Return list
    End Function

    Private Function Editable(type As String) As List(Of String)
        Return FieldNames(type).Where(Function(f) Not SystemFields.Contains(f)).ToList()
    End Function

    ''' <summary>A Field description; its type is judged from the first value stored.</summary>
    Private Function FieldXml(type As String, name As String) As XElement
        ' The field type is guessed from the first non-empty stored value, and is string when
        ' there is none, whereas the platform reports the type from the object's schema; a first
        ' stored value of true or 1 therefore makes the field boolean or double.
        Dim sample = records.Where(Function(r) r.Type = type).Select(Function(r) r.Value(name)).FirstOrDefault(Function(v) Not String.IsNullOrEmpty(v))
        Dim kind = "string", soap = "xsd:string"
        Dim referenced = If(name = "Id", Nothing, Find(sample))
        Dim number As Double
        Dim moment As DateTime
        If name = "Id" Then
            kind = "id" : soap = "tns:ID"
        ElseIf referenced IsNot Nothing Then
            kind = "reference" : soap = "tns:ID"
        ElseIf sample = "true" OrElse sample = "false" Then
            kind = "boolean" : soap = "xsd:boolean"
        ElseIf sample IsNot Nothing AndAlso Double.TryParse(sample, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then
            kind = "double" : soap = "xsd:double"
        ElseIf sample IsNot Nothing AndAlso sample.Contains("T") AndAlso DateTime.TryParse(sample, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.RoundtripKind, moment) Then
            kind = "datetime" : soap = "xsd:dateTime"
        End If
        Dim system = SystemFields.Contains(name)
        Return Obj("fields",
                   Obj("createable", Not system),
                   Obj("custom", name.EndsWith("__c", StringComparison.OrdinalIgnoreCase)),
                   Obj("filterable", True),
                   Obj("label", Label(name)),
                   Obj("length", If(kind = "string", 255, If(kind = "id" OrElse kind = "reference", 18, 0))),
                   Obj("name", name),
                   Obj("nameField", name = "Name"),
                   Obj("nillable", Not system),
                   If(referenced Is Nothing, Nothing, Obj("referenceTo", referenced.Type)),
                   Obj("soapType", soap),
                   Obj("sortable", True),
                   Obj("type", kind),
                   Obj("updateable", Not system))
    End Function

    ''' <summary>The members a type's global entry and its full description share.</summary>
    Private Function TypeFlags(type As String) As List(Of XElement)
        ' Every type gets the same fixed flags here, including createable, deletable and
        ' updateable, while the platform reports these per object and per user.
        Return New List(Of XElement) From {
            Obj("activateable", False), Obj("createable", True),
            Obj("custom", type.EndsWith("__c", StringComparison.OrdinalIgnoreCase)), Obj("customSetting", False),
            Obj("deletable", True), Obj("deprecatedAndHidden", False), Obj("feedEnabled", False),
            Obj("keyPrefix", KeyPrefix(type)), Obj("label", Label(type)), Obj("labelPlural", Label(type) & "s"),
            Obj("layoutable", True), Obj("mergeable", True), Obj("name", type), Obj("queryable", True),
            Obj("replicateable", True), Obj("retrieveable", True), Obj("searchable", True),
            Obj("triggerable", True), Obj("undeletable", True), Obj("updateable", True)}
    End Function

    Private Function DescribeGlobalContent() As List(Of XElement)
        Dim content As New List(Of XElement) From {Obj("encoding", "UTF-8"), Obj("maxBatchSize", 200)}
        content.AddRange(TypeNames().Select(Function(t) Obj("sobjects", TypeFlags(t))))
        Return content
    End Function

    Private Function DescribeSObject(type As String) As XElement
        type = KnownType(type)
        Return Obj("result", TypeFlags(type),
                   Obj("compactLayoutable", True),
                   Obj("searchLayoutable", True),
                   FieldNames(type).Select(Function(f) FieldXml(type, f)))
    End Function

    ''' <summary>An 18-character id for a described thing of one type (a layout, say), the
    ''' same on every call.</summary>
    Private Function DerivedId(kind As String, type As String) As String
        Dim core = KeyPrefix(kind) & KeyPrefix(type).PadLeft(12, "0"c)
        Return core & IdSuffix(core)
    End Function

    Private Shared Function LayoutItem(name As String, field As String, editable As Boolean, position As Integer) As XElement
        Return Obj(name,
                   Obj("editable", editable),
                   Obj("label", Label(field)),
                   Obj("layoutComponents", Obj("displayLines", 1), Obj("tabOrder", position), Obj("type", "Field"), Obj("value", field)),
                   Obj("placeholder", False),
                   Obj("required", False))
    End Function

    ''' <summary>A one-column layout section with a row per field.</summary>
    Private Shared Function LayoutSection(name As String, heading As String, fields As List(Of String), editable As Boolean) As XElement
        Return Obj(name,
                   Obj("columns", 1),
                   Obj("heading", heading),
                   fields.Select(Function(f, i) Obj("layoutRows", LayoutItem("layoutItems", f, editable, i + 1), Obj("numItems", 1))),
                   Obj("rows", fields.Count),
                   Obj("useCollapsibleSection", False),
                   Obj("useHeading", True))
    End Function

    ''' <summary>
    ''' This stub builds data category groups from a type's non-system fields; on the platform they
    ''' are configured groups and are not derived from fields.
    ''' </summary>
    Private Function DescribeDataCategoryGroups(op As XElement) As Object
        Return Args(op, "sObjectType").Select(Function(name) KnownType(name)).Select(Function(t) Obj("result",
                   Obj("categoryCount", Editable(t).Count),
                   Obj("description", "Fields of " & t),
                   Obj("label", Label(t)),
                   Obj("name", t),
                   Obj("sobject", t))).ToList()
    End Function

    ''' <summary>Per pair, a group whose top categories are the fields of its type.</summary>
    Private Function DescribeDataCategoryGroupStructures(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each pair In Children(op, "pairs")
            Dim type = KnownType(Arg(pair, "sobject"))
            Dim group = If(Arg(pair, "dataCategoryGroupName"), type)
            results.Add(Obj("result",
                            Obj("description", "Fields of " & type),
                            Obj("label", Label(group)),
                            Obj("name", group),
                            Obj("sobject", type),
                            Editable(type).Select(Function(f) Obj("topCategories", Obj("label", Label(f)), Obj("name", f)))))
        Next
        Return results
    End Function

    Private Function DescribeFlexiPages(op As XElement) As Object
        Return Args(op, "flexiPages").Select(Function(name) Obj("result",
                   Obj("label", Label(name)),
                   Obj("name", name),
                   Obj("regions", Obj("name", "main"),
                       TypeNames().Select(Function(t) Obj("components", Obj("typeName", t), Obj("typeNamespace", "sobject")))))).ToList()
    End Function

    Private Function DescribeAppMenu() As Object
        Return Obj("result", TypeNames().Select(Function(t) Obj("appMenuItems",
                   Obj("label", Label(t) & "s"),
                   Obj("name", t),
                   Obj("type", "Tab"),
                   Obj("url", Endpoint & KeyPrefix(t) & "/o"))))
    End Function

    Private Function DescribeGlobalTheme() As XElement
        Return Obj("result",
                   Obj("global", DescribeGlobalContent()),
                   Obj("theme", TypeNames().Select(Function(t) Obj("themeItems", Obj("name", t)))))
    End Function

    Private Function DescribeTheme(op As XElement) As Object
        Dim names = Args(op, "sobjectType")
        If names.Count = 0 Then names = TypeNames()
        Return Obj("result", names.Select(Function(t) Obj("themeItems", Obj("name", t))))
    End Function

    ''' <summary>
    ''' Builds a single layout with one detail section and one edit section from the field names,
    ''' whereas the platform returns the page layouts configured for the object.
    ''' </summary>
    Private Function DescribeLayout(op As XElement) As XElement
        Dim type = KnownType(Arg(op, "sObjectType"))
        Dim layoutId = DerivedId("Layout", type)
        Return Obj("result",
                   Obj("layouts",
                       LayoutSection("detailLayoutSections", Label(type) & " Detail", FieldNames(type), False),
                       LayoutSection("editLayoutSections", Label(type) & " Edit", Editable(type), True),
                       Obj("id", layoutId)),
                   Args(op, "recordTypeIds").Select(Function(id, i) Obj("recordTypeMappings",
                       Obj("available", True),
                       Obj("defaultRecordTypeMapping", i = 0),
                       Obj("layoutId", layoutId),
                       Obj("name", id),
                       Obj("recordTypeId", id))),
                   Obj("recordTypeSelectorRequired", False))
    End Function

    Private Function DescribeSoftphoneLayout() As XElement
        Return Obj("result",
                   Obj("callTypes",
                       Obj("name", "Inbound"),
                       TypeNames().Select(Function(t) Obj("sections",
                           Obj("entityApiName", t),
                           Editable(t).Select(Function(f) Obj("items", Obj("itemApiName", f)))))),
                   Obj("id", DerivedId("SoftphoneLayout", "Inbound")),
                   Obj("name", "Inbound"))
    End Function

    Private Function DescribeSearchLayouts(op As XElement) As Object
        Return Args(op, "sObjectType").Select(Function(name) KnownType(name)).Select(Function(t) Obj("result",
                   Obj("label", Label(t) & "s"),
                   Obj("limitRows", 25),
                   Obj("objectType", t),
                   Editable(t).Select(Function(f) Obj("searchColumns",
                       Obj("field", t & "." & f),
                       Obj("label", Label(f)),
                       Obj("name", f),
                       Obj("sortable", True))))).ToList()
    End Function

    Private Function DescribeSearchScopeOrder() As Object
        Return TypeNames().Select(Function(t) Obj("result", Obj("keyPrefix", KeyPrefix(t)), Obj("name", t))).ToList()
    End Function

    Private Function DescribeCompactLayouts(op As XElement) As XElement
        Dim type = KnownType(Arg(op, "sObjectType"))
        Dim layoutId = DerivedId("CompactLayout", type)
        Dim name = type & "Compact"
        Return Obj("result",
                   Obj("compactLayouts",
                       Editable(type).Select(Function(f, i) LayoutItem("fieldItems", f, False, i + 1)),
                       Obj("id", layoutId),
                       Obj("label", Label(type) & " Compact Layout"),
                       Obj("name", name)),
                   Obj("defaultCompactLayoutId", layoutId),
                   Args(op, "recordTypeIds").Select(Function(id) Obj("recordTypeCompactLayoutMappings",
                       Obj("available", True),
                       Obj("compactLayoutId", layoutId),
                       Obj("compactLayoutName", name),
                       Obj("recordTypeId", id),
                       Obj("recordTypeName", id))))
    End Function

    Private Function DescribeApprovalLayout(op As XElement) As Object
        Dim type = KnownType(Arg(op, "sObjectType"))
        Return Obj("result", Args(op, "approvalProcessNames").Select(Function(name) Obj("approvalLayouts",
                   Obj("label", Label(name)),
                   Editable(type).Select(Function(f, i) LayoutItem("layoutItems", f, False, i + 1)),
                   Obj("name", name))))
    End Function

    Private Function DescribeTabs() As XElement
        Return Obj("result",
                   Obj("label", "All Tabs"),
                   Obj("selected", True),
                   TypeNames().Select(Function(t) Obj("tabs",
                       Obj("custom", t.EndsWith("__c", StringComparison.OrdinalIgnoreCase)),
                       Obj("label", Label(t) & "s"),
                       Obj("sobjectName", t),
                       Obj("url", Endpoint & KeyPrefix(t) & "/o"))))
    End Function

    ' ---- quick actions: "NewType" or "Context.NewType" creates a record of Type ----

    Private Function QuickActionTarget(name As String) As String
        If name Is Nothing Then Return Nothing
        Dim baseName = name.Substring(name.LastIndexOf("."c) + 1)
        Dim type As String = Nothing
        ' Any held type yields a create action named NewType, optionally after a dotted context,
        ' while on the platform quick actions exist only as they are configured, not by naming
        ' pattern.
        If baseName.StartsWith("New") AndAlso types.TryGetValue(baseName.Substring(3), type) Then Return type
        If types.TryGetValue(baseName, type) Then Return type
        Return Nothing
    End Function

    Private Function DescribeQuickActions(op As XElement) As Object
        Dim results As New List(Of XElement)()
        For Each name In Args(op, "quickActions")
            Dim type = QuickActionTarget(name)
            If type Is Nothing Then Throw New SoapFault("INVALID_TYPE", "No quick action named " & name & " (use NewType for a type it holds)")
            Dim context = If(name.Contains("."), name.Substring(0, name.LastIndexOf("."c)), Nothing)
            results.Add(Obj("result",
                            If(context Is Nothing, Nothing, Obj("contextSobjectType", context)),
                            Obj("label", "New " & Label(type)),
                            LayoutSection("layout", Label(type), Editable(type), True),
                            Obj("name", name),
                            Obj("targetSobjectType", type),
                            Obj("type", "Create")))
        Next
        Return results
    End Function

    Private Function DescribeAvailableQuickActions(op As XElement) As Object
        Dim context = Arg(op, "contextType")
        If Not String.IsNullOrEmpty(context) Then context = KnownType(context)
        Return TypeNames().Select(Function(t) Obj("result",
                   Obj("label", "New " & Label(t)),
                   Obj("name", If(String.IsNullOrEmpty(context), "", context & ".") & "New" & t),
                   Obj("type", "Create"))).ToList()
    End Function

    ''' <summary>Per action, the default values of a new record of its type: a reference to
    ''' the context record when one is given.</summary>
    Private Function RetrieveQuickActionTemplates(op As XElement) As Object
        Dim context = Find(Arg(op, "contextId"))
        Dim results As New List(Of XElement)()
        For Each name In Args(op, "quickActionNames")
            Dim type = QuickActionTarget(name)
            If type Is Nothing Then
                results.Add(Obj("result", Obj("success", False), ErrorXml("errors", "INVALID_TYPE", "No quick action named " & name)))
                Continue For
            End If
            Dim values = New XElement(EntNs + "defaultValues", New XAttribute(XsiNs + "type", "sf:" & type))
            If context IsNot Nothing AndAlso Not context.Deleted Then values.Add(New XElement(ObjNs + (context.Type & "Id"), context.Id))
            results.Add(Obj("result", values, Obj("success", True)))
        Next
        Return results
    End Function

End Class
