' Declares three small enumerations in the sForce namespace for app menu kinds, debug levels and
' email priorities, each serialized by member name under the enterprise SOAP namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Enum AppMenuType
        AppSwitcher
        Salesforce1
        NetworkTabs
    End Enum
    
    ''' <summary>
    ''' None has value 0, which is also the default of any DebugLevel field that is never assigned.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public Enum DebugLevel
        None
        DebugOnly
        Db
    End Enum
    
    ''' <summary>
    ''' Priorities run from Highest at 0 to Lowest at 4, so a larger value means a lower priority.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
    Public Enum EmailPriority
        Highest
        High
        Normal
        Low
        Lowest
    End Enum
End Namespace
