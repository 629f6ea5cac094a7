' Maps a SOAP login operation onto .NET types and also exposes the project's settings singleton. A
' caller fills a loginRequest: its optional LoginScopeHeader goes into the SOAP header, and
' username and password form the body of a wrapped login element. The reply arrives as a
' loginResponse holding a LoginResult, which nests a GetUserInfoResult. Service errors deserialize
' as ApiFault or one of its subclasses, which the XmlInclude lists let the serializer pick from
' the xsi:type attribute. Each data class raises PropertyChanged on every property set, and Option
' Strict Off allows implicit narrowing and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.ServiceModel


Namespace My
    
    Partial Friend Class MyApplication
    End Class
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Created once, when the type is first initialized, and passed through
        ''' ApplicationSettingsBase.Synchronized so access to its settings is synchronized across
        ''' threads. Synchronized is declared to return SettingsBase, so the CType is needed to get
        ''' the MySettings type back.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings),MySettings)
        
        ''' <summary>
        ''' Every caller gets the same shared instance, so a setting changed through one reference
        ''' is seen through every other.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    ''' <summary>
    ''' HideModuleName lets callers write My.Settings instead of naming MySettingsProperty.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' HelpKeyword links the property to the My.Settings help topic in the editor.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.SFDCService.sForce.My.MySettings
            Get
                ' The type is fully qualified, so the lookup does not depend on any Imports in the
                ' calling file.
                Return Global.SFDCService.sForce.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class LoginFault
    Inherits ApiFault
    
    ''' <summary>
    ''' The serializer needs a public parameterless constructor to create the instance before it
    ''' fills in the inherited exceptionCode and exceptionMessage elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidSObjectFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedQueryFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedSearchFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApiQueryFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidQueryLocatorFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidNewPasswordFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidIdFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UnexpectedErrorFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidFieldFault)),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class ApiFault
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for exceptionCode; it stays at the type's default value until a setter or the
    ''' deserializer assigns it.
    ''' </summary>
    Private exceptionCodeField As ExceptionCode
    
    ''' <summary>
    ''' Nothing when the fault element carries no exceptionMessage child.
    ''' </summary>
    Private exceptionMessageField As String
    
    ''' <summary>
    ''' Order fixes the sequence of child elements. Once one member uses Order, the serializer
    ''' requires it on every serialized member of the class, so a new property added here must get
    ''' the next number, 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property exceptionCode() As ExceptionCode
        Get
            Return Me.exceptionCodeField
        End Get
        Set
            ' The setter never compares old and new values, so assigning the same code again still
            ' raises PropertyChanged.
            Me.exceptionCodeField = value
            Me.RaisePropertyChanged("exceptionCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property exceptionMessage() As String
        Get
            Return Me.exceptionMessageField
        End Get
        Set
            Me.exceptionMessageField = value
            Me.RaisePropertyChanged("exceptionMessage")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event makes Visual Basic create the hidden PropertyChangedEvent delegate field
    ''' that RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so the subclasses can raise the event too: ApiQueryFault calls it from its row and
    ''' column setters, and its listeners subscribe to this same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the delegate to a local first. If a handler unsubscribes on another thread
        ' between the check and the call, the local still holds the list that was checked, so the
        ' invocation cannot hit Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate field is Nothing, and the method returns without doing
        ' anything.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class GetUserInfoResult
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Value-type fields such as this Boolean keep False, and Integer fields keep 0, when the
    ''' response omits the element, so a missing value cannot be told apart from an explicit false
    ''' or zero.
    ''' </summary>
    Private accessibilityModeField As Boolean
    
    Private currencySymbolField As String
    
    Private orgAttachmentFileSizeLimitField As Integer
    
    Private orgDefaultCurrencyIsoCodeField As String
    
    Private orgDisallowHtmlAttachmentsField As Boolean
    
    Private orgHasPersonAccountsField As Boolean
    
    Private organizationIdField As String
    
    Private organizationMultiCurrencyField As Boolean
    
    Private organizationNameField As String
    
    Private profileIdField As String
    
    Private roleIdField As String
    
    ''' <summary>
    ''' Plain Integer field, filled from the sessionSecondsValid element, which is element 11 in the
    ''' sequence.
    ''' </summary>
    Private sessionSecondsValidField As Integer
    
    Private userDefaultCurrencyIsoCodeField As String
    
    Private userEmailField As String
    
    Private userFullNameField As String
    
    Private userIdField As String
    
    Private userLanguageField As String
    
    Private userLocaleField As String
    
    Private userNameField As String
    
    Private userTimeZoneField As String
    
    Private userTypeField As String
    
    Private userUiSkinField As String
    
    ''' <summary>
    ''' Elements are written in ascending Order, from accessibilityMode at 0 to userUiSkin at 21.
    ''' Keep the numbering gap-free and unique when adding members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property accessibilityMode() As Boolean
        Get
            Return Me.accessibilityModeField
        End Get
        Set
            Me.accessibilityModeField = value
            Me.RaisePropertyChanged("accessibilityMode")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an empty element marked xsi:nil="true"
    ''' rather than being left out. When reading, such an element yields Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property currencySymbol() As String
        Get
            Return Me.currencySymbolField
        End Get
        Set
            Me.currencySymbolField = value
            Me.RaisePropertyChanged("currencySymbol")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with no nullable flag; the value is written as is, and 0 is written as 0, not
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property orgAttachmentFileSizeLimit() As Integer
        Get
            Return Me.orgAttachmentFileSizeLimitField
        End Get
        Set
            Me.orgAttachmentFileSizeLimitField = value
            Me.RaisePropertyChanged("orgAttachmentFileSizeLimit")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property orgDefaultCurrencyIsoCode() As String
        Get
            Return Me.orgDefaultCurrencyIsoCodeField
        End Get
        Set
            Me.orgDefaultCurrencyIsoCodeField = value
            Me.RaisePropertyChanged("orgDefaultCurrencyIsoCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property orgDisallowHtmlAttachments() As Boolean
        Get
            Return Me.orgDisallowHtmlAttachmentsField
        End Get
        Set
            Me.orgDisallowHtmlAttachmentsField = value
            Me.RaisePropertyChanged("orgDisallowHtmlAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property orgHasPersonAccounts() As Boolean
        Get
            Return Me.orgHasPersonAccountsField
        End Get
        Set
            Me.orgHasPersonAccountsField = value
            Me.RaisePropertyChanged("orgHasPersonAccounts")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property organizationId() As String
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
            Me.RaisePropertyChanged("organizationId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property organizationMultiCurrency() As Boolean
        Get
            Return Me.organizationMultiCurrencyField
        End Get
        Set
            Me.organizationMultiCurrencyField = value
            Me.RaisePropertyChanged("organizationMultiCurrency")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property organizationName() As String
        Get
            Return Me.organizationNameField
        End Get
        Set
            Me.organizationNameField = value
            Me.RaisePropertyChanged("organizationName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property profileId() As String
        Get
            Return Me.profileIdField
        End Get
        Set
            Me.profileIdField = value
            Me.RaisePropertyChanged("profileId")
        End Set
    End Property
    
    ''' <summary>
    ''' One of the string members marked nullable. String members without the flag, such as
    ''' profileId, are simply omitted from the output when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property roleId() As String
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    ''' <summary>
    ''' Raw Integer copied straight from the element; no unit conversion or range check happens
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property sessionSecondsValid() As Integer
        Get
            Return Me.sessionSecondsValidField
        End Get
        Set
            Me.sessionSecondsValidField = value
            Me.RaisePropertyChanged("sessionSecondsValid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property userDefaultCurrencyIsoCode() As String
        Get
            Return Me.userDefaultCurrencyIsoCodeField
        End Get
        Set
            Me.userDefaultCurrencyIsoCodeField = value
            Me.RaisePropertyChanged("userDefaultCurrencyIsoCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property userEmail() As String
        Get
            Return Me.userEmailField
        End Get
        Set
            Me.userEmailField = value
            Me.RaisePropertyChanged("userEmail")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property userFullName() As String
        Get
            Return Me.userFullNameField
        End Get
        Set
            Me.userFullNameField = value
            Me.RaisePropertyChanged("userFullName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property userId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
            Me.RaisePropertyChanged("userId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property userLanguage() As String
        Get
            Return Me.userLanguageField
        End Get
        Set
            Me.userLanguageField = value
            Me.RaisePropertyChanged("userLanguage")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property userLocale() As String
        Get
            Return Me.userLocaleField
        End Get
        Set
            Me.userLocaleField = value
            Me.RaisePropertyChanged("userLocale")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property userName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
            Me.RaisePropertyChanged("userName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property userTimeZone() As String
        Get
            Return Me.userTimeZoneField
        End Get
        Set
            Me.userTimeZoneField = value
            Me.RaisePropertyChanged("userTimeZone")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property userType() As String
        Get
            Return Me.userTypeField
        End Get
        Set
            Me.userTypeField = value
            Me.RaisePropertyChanged("userType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property userUiSkin() As String
        Get
            Return Me.userUiSkinField
        End Get
        Set
            Me.userUiSkinField = value
            Me.RaisePropertyChanged("userUiSkin")
        End Set
    End Property
    
    ''' <summary>
    ''' Each top-level data class declares its own event and helper, because they do not share a
    ''' base class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-invoke pattern as in ApiFault. The propertyName strings passed in must match
    ''' the property names exactly, or bindings listening for them will not update.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class LoginResult
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The fields mirror LoginResult's seven serialized members one for one.
    ''' </summary>
    Private metadataServerUrlField As String
    
    Private passwordExpiredField As Boolean
    
    Private sandboxField As Boolean
    
    Private serverUrlField As String
    
    Private sessionIdField As String
    
    Private userIdField As String
    
    ''' <summary>
    ''' Holds the nested user details. This member is not marked nullable, so a Nothing value is
    ''' left out of the serialized output entirely.
    ''' </summary>
    Private userInfoField As GetUserInfoResult
    
    ''' <summary>
    ''' Nullable, like serverUrl, sessionId and userId below: an xsi:nil element comes back as
    ''' Nothing, not as an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property metadataServerUrl() As String
        Get
            Return Me.metadataServerUrlField
        End Get
        Set
            Me.metadataServerUrlField = value
            Me.RaisePropertyChanged("metadataServerUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' The two Booolean members, passwordExpired and sandbox, default to False when their elements
    ''' are absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property passwordExpired() As Boolean
        Get
            Return Me.passwordExpiredField
        End Get
        Set
            Me.passwordExpiredField = value
            Me.RaisePropertyChanged("passwordExpired")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property sandbox() As Boolean
        Get
            Return Me.sandboxField
        End Get
        Set
            Me.sandboxField = value
            Me.RaisePropertyChanged("sandbox")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property serverUrl() As String
        Get
            Return Me.serverUrlField
        End Get
        Set
            Me.serverUrlField = value
            Me.RaisePropertyChanged("serverUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property sessionId() As String
        Get
            Return Me.sessionIdField
        End Get
        Set
            Me.sessionIdField = value
            Me.RaisePropertyChanged("sessionId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property userId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
            Me.RaisePropertyChanged("userId")
        End Set
    End Property
    
    ''' <summary>
    ''' The element is deserialized into a full GetUserInfoResult using that class's own Order and
    ''' nullability rules. Replacing the object fires only userInfo here, not the nested object's
    ''' own events.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property userInfo() As GetUserInfoResult
        Get
            Return Me.userInfoField
        End Get
        Set
            Me.userInfoField = value
            Me.RaisePropertyChanged("userInfo")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on this event see changes to LoginResult's own properties only; changes inside
    ''' userInfo raise that object's separate event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' No subscribers means a quick Nothing check and an early exit, so setting properties during
    ''' deserialization costs little.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class UnexpectedErrorFault
    Inherits ApiFault
    
    ''' <summary>
    ''' Parameterless constructor for the serializer; the fault carries only the inherited code and
    ''' message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class InvalidIdFault
    Inherits ApiFault
    
    ''' <summary>
    ''' Adds no members. The type exists so that an xsi:type naming it deserializes to this class
    ''' and callers can tell this fault apart by its type.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class InvalidNewPasswordFault
    Inherits ApiFault
    
    ''' <summary>
    ''' Same shape as the other leaf faults: only the base constructor runs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class InvalidQueryLocatorFault
    Inherits ApiFault
    
    ''' <summary>
    ''' Another leaf fault with no members of its own; only the type distinguishes it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedQueryFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MalformedSearchFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidFieldFault)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidSObjectFault))>  _
Partial Public Class ApiQueryFault
    Inherits ApiFault
    
    ''' <summary>
    ''' Backing field for the row reported by the fault. It is 0 whenever the element is missing.
    ''' </summary>
    Private rowField As Integer
    
    Private columnField As Integer
    
    ''' <summary>
    ''' Order numbering restarts at 0 in each derived class. The serializer writes the base class
    ''' elements, exceptionCode and exceptionMessage, first, followed by row and then column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property row() As Integer
        Get
            Return Me.rowField
        End Get
        Set
            Me.rowField = value
            ' Uses the protected helper inherited from ApiFault, because this class declares no
            ' event of its own.
            Me.RaisePropertyChanged("row")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: a query fault whose XML has row 1 and column 15 gives row = 1 and column = 15, with
    ''' the base exceptionCode and exceptionMessage read before them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property column() As Integer
        Get
            Return Me.columnField
        End Get
        Set
            Me.columnField = value
            Me.RaisePropertyChanged("column")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class MalformedSearchFault
    Inherits ApiQueryFault
    
    ''' <summary>
    ''' Inherits row and column through ApiQueryFault. The call goes to ApiQueryFault's implicit
    ''' constructor, which in turn calls ApiFault's.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class MalformedQueryFault
    Inherits ApiQueryFault
    
    ''' <summary>
    ''' Listed in both ApiFault's and ApiQueryFault's XmlInclude attributes, so a serializer built
    ''' for either base can produce this type.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class InvalidSObjectFault
    Inherits ApiQueryFault
    
    ''' <summary>
    ''' Leaf of the query fault branch; adds nothing beyond the inherited position and message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:fault.enterprise.soap.sforce.com")>  _
Partial Public Class InvalidFieldFault
    Inherits ApiQueryFault
    
    ''' <summary>
    ''' Like its siblings, it needs this public parameterless constructor for deserialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class LoginScopeHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both fields are strings, and neither property is marked nullable, so an unset value is left
    ''' out when the header is written.
    ''' </summary>
    Private organizationIdField As String
    
    Private portalIdField As String
    
    ''' <summary>
    ''' AnonymousType:=true on the class means the header has no named schema type of its own; these
    ''' child elements go directly under the header element in this order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property organizationId() As String
        Get
            Return Me.organizationIdField
        End Get
        Set
            Me.organizationIdField = value
            Me.RaisePropertyChanged("organizationId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property portalId() As String
        Get
            Return Me.portalIdField
        End Get
        Set
            Me.portalIdField = value
            Me.RaisePropertyChanged("portalId")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the two setters raise this event; loginRequest holds the header in a plain field and
    ''' does not listen to it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same local-copy check as the other data classes before the handlers run.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="login", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Partial Public Class loginRequest
    
    ''' <summary>
    ''' MessageHeader places this object in the SOAP header rather than in the body. It is a public
    ''' field, so it has no change notification.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public LoginScopeHeader As LoginScopeHeader
    
    ''' <summary>
    ''' Body members are written inside the login wrapper element in Order sequence: username first,
    ''' then password.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public username As String
    
    ''' <summary>
    ''' Plain string field, sent as the second child of the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' Leaves all three fields Nothing; the message serializer uses it when it needs an empty
    ''' instance to fill.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. Me is needed because the parameters
    ''' hide the fields.
    ''' </summary>
    Public Sub New(ByVal LoginScopeHeader As LoginScopeHeader, ByVal username As String, ByVal password As String)
        MyBase.New
        Me.LoginScopeHeader = LoginScopeHeader
        Me.username = username
        Me.password = password
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="loginResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Partial Public Class loginResponse
    
    ''' <summary>
    ''' Read from inside the loginResponse wrapper element, in the enterprise namespace, and
    ''' deserialized with LoginResult's own rules.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As LoginResult
    
    ''' <summary>
    ''' Empty constructor, so the response message can be created before the result is filled in.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given LoginResult as is; Nothing is accepted and simply leaves result empty.
    ''' </summary>
    Public Sub New(ByVal result As LoginResult)
        MyBase.New
        Me.result = result
    End Sub
End Class
