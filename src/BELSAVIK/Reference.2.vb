' Defines the XML-serializable data shapes returned by a SOAP web service call, plus the event
' plumbing for that call's asynchronous completion. A meetingReserves holds an array of
' meetingInfo, and each meetingInfo holds an array of reservesInfo, so a response forms a
' two-level tree that XmlSerializer fills through the public properties. When the asynchronous
' call finishes, its raw results array is wrapped in SetIETodaysReservesUsedCompletedEventArgs and
' passed to handlers of the delegate declared at the end, which read the typed tree through
' Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace BELSAVIK
    
    ''' <summary>
    ''' XmlSerializer matches XML elements to public property names within the namespace given here,
    ''' so renaming a property or changing its type changes which incoming elements it binds to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sylavik2000.com/")>  _
    Public Class reservesInfo
        
        Private racField As Integer
        
        Private trpField As Integer
        
        Private namField As String
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(ByVal value As Integer)
                Me.racField = value
            End Set
        End Property
        
        Public Property trp() As Integer
            Get
                Return Me.trpField
            End Get
            Set(ByVal value As Integer)
                Me.trpField = value
            End Set
        End Property
        
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sylavik2000.com/")>  _
    Public Class meetingInfo
        
        Private exmField As String
        
        Private tcdField As String
        
        Private datField As String
        
        ''' <summary>
        ''' Value types here read as False or 0 until set, so an element absent from the response
        ''' cannot be told apart from one carrying the default value.
        ''' </summary>
        Private tmrField As Boolean
        
        Private nrrField As Integer
        
        ''' <summary>
        ''' Starts as Nothing and nothing in this class initialises it, so callers should check for
        ''' Nothing before iterating the reserves of a meeting.
        ''' </summary>
        Private reservesField() As reservesInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set(ByVal value As String)
                Me.tcdField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property
        
        Public Property tmr() As Boolean
            Get
                Return Me.tmrField
            End Get
            Set(ByVal value As Boolean)
                Me.tmrField = value
            End Set
        End Property
        
        Public Property nrr() As Integer
            Get
                Return Me.nrrField
            End Get
            Set(ByVal value As Integer)
                Me.nrrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the caller's array reference, not a copy, so later changes to that
        ''' array show through this property.
        ''' </summary>
        Public Property reserves() As reservesInfo()
            Get
                Return Me.reservesField
            End Get
            Set(ByVal value As reservesInfo())
                Me.reservesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sylavik2000.com/")>  _
    Public Class meetingReserves
        
        Private exmField As String
        
        Private ntkField As Integer
        
        ''' <summary>
        ''' Like reserves in meetingInfo, this array starts as Nothing and is stored by reference
        ''' when set.
        ''' </summary>
        Private meetingsField() As meetingInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property
        
        Public Property ntk() As Integer
            Get
                Return Me.ntkField
            End Get
            Set(ByVal value As Integer)
                Me.ntkField = value
            End Set
        End Property
        
        Public Property meetings() As meetingInfo()
            Get
                Return Me.meetingsField
            End Get
            Set(ByVal value As meetingInfo())
                Me.meetingsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetIETodaysReservesUsedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the web method call, in the order the proxy supplies them; Result
        ''' reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so instances come from the proxy's
        ''' completion path rather than from consumers.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As meetingReserves
            Get
                ' Throws if the call ended with an error (wrapped in a TargetInvocationException)
                ' or was cancelled (InvalidOperationException), so Result can only be read after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                ' CType yields Nothing for a Nothing element and throws InvalidCastException if
                ' the element is some other type.
                Return CType(Me.results(0),meetingReserves)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers for the completion event must have this signature; e carries the error,
    ''' cancellation flag, user state and, on success, the typed Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SetIETodaysReservesUsedCompletedEventHandler(ByVal sender As Object, ByVal e As SetIETodaysReservesUsedCompletedEventArgs)
    
End Namespace
