' Defines a SOAP header that carries a session identifier string, plus any extra XML attributes
' found on the header element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SWS
    
    ''' <summary>
    ''' Inheriting SoapHeader lets this object travel in the SOAP envelope's header, serialized as a
    ''' non-nullable root element in its XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/sws/SiteUpdateService"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/sws/SiteUpdateService", IsNullable:=false)>  _
    Public Class SessionHeader
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Holds SessionId; stays Nothing until set.
        ''' </summary>
        Private sessionIdField As String
        
        ''' <summary>
        ''' Holds AnyAttr; its XmlAnyAttribute marking makes the serializer gather attributes that
        ''' match no declared member and write them back out.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property SessionId() As String
            Get
                Return Me.sessionIdField
            End Get
            Set
                Me.sessionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
End Namespace
