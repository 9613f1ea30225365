' Declares the language enum that the categories SOAP service serializes, and the callback
' signature for a finished asynchronous get call.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace IAI_get_Kategorie
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub getCompletedEventHandler(ByVal sender As Object, ByVal e As getCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="ProductsCategoriesIdoSell")>  _
    Public Enum languageIdType
        
        pol
        
        eng
        
        ger
    End Enum
End Namespace
