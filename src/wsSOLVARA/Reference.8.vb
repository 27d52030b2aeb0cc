' Holds one set of fee values as an XML-serializable object with two strings, four doubles and a
' single, each kept in a private field behind a plain get/set property. It also declares the
' delegate type for handlers of a suspendTerminals completion event.
Option Strict On
Option Explicit On


Namespace wsSOLVARA
    
    ''' <summary>
    ''' The XmlType attribute puts serialized elements in the service's XML namespace, and the
    ''' debugger steps over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class feeinfo
        
        Private tpsField As String
        
        Private tplField As String
        
        Private amdField As Double
        
        Private amkField As Double
        
        Private amfField As Double
        
        ''' <summary>
        ''' pct is a Single while the amounts are Double, so it keeps only about seven significant
        ''' digits.
        ''' </summary>
        Private pctField As Single
        
        Private feeField As Double
        
        ''' <summary>
        ''' The setters neither check nor convert: Nothing strings and any Double, including NaN,
        ''' are stored as given. XmlSerializer maps each public property by name, so renaming one
        ''' changes the XML element.
        ''' </summary>
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        Public Property amd() As Double
            Get
                Return Me.amdField
            End Get
            Set
                Me.amdField = value
            End Set
        End Property
        
        Public Property amk() As Double
            Get
                Return Me.amkField
            End Get
            Set
                Me.amkField = value
            End Set
        End Property
        
        Public Property amf() As Double
            Get
                Return Me.amfField
            End Get
            Set
                Me.amfField = value
            End Set
        End Property
        
        Public Property pct() As Single
            Get
                Return Me.pctField
            End Get
            Set
                Me.pctField = value
            End Set
        End Property
        
        Public Property fee() As Double
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers read Error and Cancelled on the AsyncCompletedEventArgs to learn how the
    ''' asynchronous call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub suspendTerminalsCompletedEventHandler(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
End Namespace
