' Holds a fee record for XML web-service messages. The feeinfo class keeps seven values in private
' fields and exposes each one through a read/write property with no checks or computation. The XML
' serializer reads and fills an instance property by property. The file also declares the
' signature for handlers of a finished asynchronous suspendTerminals call, which receive the
' sender and an AsyncCompletedEventArgs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    ''' <summary>
    ''' The XmlType namespace must match the one the service uses for this type, or deserialization
    ''' will not map incoming elements onto this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class feeinfo
        
        ''' <summary>
        ''' Backing fields start as Nothing for the strings and 0 for the numbers, so a value
        ''' missing from a message keeps that default.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        Private amdField As Double
        
        Private amkField As Double
        
        Private amfField As Double
        
        ''' <summary>
        ''' Unlike the other numeric values, pct is a Single, so it keeps about seven significant
        ''' digits rather than the fifteen or so of a Double.
        ''' </summary>
        Private pctField As Single
        
        ''' <summary>
        ''' fee is stored exactly as given, and nothing in this class derives it from amd, amk, amf
        ''' or pct.
        ''' </summary>
        Private feeField As Double
        
        '''<remarks/>
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amd() As Double
            Get
                Return Me.amdField
            End Get
            Set
                Me.amdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amk() As Double
            Get
                Return Me.amkField
            End Get
            Set
                Me.amkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amf() As Double
            Get
                Return Me.amfField
            End Get
            Set
                Me.amfField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pct() As Single
            Get
                Return Me.pctField
            End Get
            Set
                Me.pctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fee() As Double
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub suspendTerminalsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
End Namespace
